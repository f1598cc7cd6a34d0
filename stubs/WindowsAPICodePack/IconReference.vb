' Stand-in for the Windows taskbar's jump list: the icon of a link.
Namespace Shell
    Public Structure IconReference
        Public Sub New(path As String, index As Integer)
            Me.Path = path
            Me.Index = index
        End Sub

        Public ReadOnly Property Path As String
        Public ReadOnly Property Index As Integer
    End Structure
End Namespace
