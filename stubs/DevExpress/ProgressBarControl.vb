' Stand-in for DevExpress WinForms: ProgressBarControl, a bar moved by its Text.
Namespace XtraEditors
    Public Class ProgressBarControl
        Inherits Control

        Public Sub New()
            Properties = New ProgressBarProperties(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Text = "0"
        End Sub

        Public ReadOnly Property Properties As ProgressBarProperties

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As Rectangle = ClientRectangle
            Dim v As Double
            Double.TryParse(Text, v)
            If Properties.Maximum > 0 Then r.Width = CInt(r.Width * Math.Max(0, Math.Min(1, v / Properties.Maximum)))
            e.Graphics.FillRectangle(SystemBrushes.Highlight, r)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            If Properties.ShowTitle Then TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class ProgressBarProperties
        Implements ISupportInitialize

        Private ReadOnly owner As ProgressBarControl
        Private max As Integer = 100

        Friend Sub New(owner As ProgressBarControl)
            Me.owner = owner
        End Sub

        Public Property Maximum As Integer
            Get
                Return max
            End Get
            Set(value As Integer)
                max = value
                owner.Invalidate()
            End Set
        End Property

        Public Property [Step] As Integer
        Public Property PercentView As Boolean
        Public Property ShowTitle As Boolean
        Public ReadOnly Property DisplayFormat As New FormatSettings
        Public ReadOnly Property EditFormat As New FormatSettings
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
