Namespace My

    'The compiler's My.Application runs this class; it only names the main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Gold_EasyStart.Form1
        End Sub
    End Class
End Namespace
