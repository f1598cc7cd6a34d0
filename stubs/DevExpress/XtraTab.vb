' Stand-in for DevExpress WinForms: XtraTabControl and its pages.
Namespace XtraTab
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private initializing As Boolean
        Private reported As Integer = -1

        Public Event SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs)

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
                ReportPage()
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            ReportPage()
        End Sub

        Private Sub ReportPage()
            If initializing OrElse SelectedIndex = reported Then Return
            reported = SelectedIndex
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            reported = SelectedIndex
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
    End Class
End Namespace
