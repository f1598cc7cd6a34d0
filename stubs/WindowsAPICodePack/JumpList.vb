' Stand-in for the Windows taskbar's jump list: keeps what it is given, shows nothing.
Namespace Taskbar
    Public Class JumpList
        Private ReadOnly list As New List(Of JumpListCustomCategory)

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList
        End Function

        Public ReadOnly Property Categories As ReadOnlyCollection(Of JumpListCustomCategory)
            Get
                Return list.AsReadOnly
            End Get
        End Property

        Public ReadOnly Property Refreshed As Boolean

        Public Sub ClearAllUserTasks()
        End Sub

        Public Sub AddCustomCategories(ParamArray categories As JumpListCustomCategory())
            list.AddRange(categories)
        End Sub

        Public Sub Refresh()
            _Refreshed = True
        End Sub
    End Class

    Public Class JumpListCustomCategory
        Private ReadOnly list As New List(Of JumpListLink)

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property Links As ReadOnlyCollection(Of JumpListLink)
            Get
                Return list.AsReadOnly
            End Get
        End Property

        Public Sub AddJumpListItems(ParamArray items As JumpListLink())
            list.AddRange(items)
        End Sub
    End Class

    Public Class JumpListLink
        Public Sub New(path As String, title As String)
            Me.Path = path
            Me.Title = title
        End Sub

        Public ReadOnly Property Path As String
        Public Property Title As String
        Public Property Arguments As String
        Public Property IconReference As IconReference
    End Class
End Namespace
