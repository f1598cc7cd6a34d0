' Stand-in for Krypton Toolkit: controls built on the matching Windows Forms controls.

Public Class KryptonForm
    Inherits Form
    Public ReadOnly Property StateCommon As PaletteForm

    Public Sub New()
        StateCommon = New PaletteForm(Sub() BackgroundImage = If(StateCommon.Back.Image, StateCommon.Header.Back.Image))
    End Sub

    Private loaded, creating, loadDue As Boolean

    ' Mono raises Load from inside the window's creation, and again each time the window is
    ' recreated (ShowInTaskbar does that), so a window recreated from Load loses its handle.
    ' Windows Forms raises Load once, after the window is made.
    Protected Overrides Sub CreateHandle()
        creating = True
        MyBase.CreateHandle()
        creating = False
        If loadDue Then loadDue = False : OnLoad(EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        If loaded Then Return
        If creating Then loadDue = True : Return
        loaded = True
        MyBase.OnLoad(e)
    End Sub
End Class

Public Class KryptonButton
    Inherits Button
    Public Property ButtonStyle As ButtonStyle
    Public ReadOnly Property Values As ContentValues
    Public ReadOnly Property StateCommon As PaletteTriple

    Public Sub New()
        Values = New ContentValues(Me)
        StateCommon = New PaletteTriple(Sub() BackColor = StateCommon.Back.Color1)
        TextImageRelation = TextImageRelation.ImageBeforeText
    End Sub
End Class

Public Class KryptonCheckButton
    Inherits CheckBox
    Friend CheckSet As KryptonCheckSet
    Public Property ButtonStyle As ButtonStyle
    Public ReadOnly Property Values As ContentValues
    Public ReadOnly Property StateCommon As New PaletteTriple
    Public ReadOnly Property StateCheckedNormal As New PaletteTriple

    Public Sub New()
        Values = New ContentValues(Me)
        Appearance = Appearance.Button
        TextAlign = ContentAlignment.MiddleCenter
        TextImageRelation = TextImageRelation.ImageBeforeText
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        ' In a check set a click only checks (AutoCheck is off there).
        If CheckSet IsNot Nothing Then Checked = True
        MyBase.OnClick(e)
    End Sub
End Class

Public Class KryptonCheckBox
    Inherits CheckBox
    Public Property LabelStyle As LabelStyle
    Public ReadOnly Property Values As ContentValues

    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class KryptonRadioButton
    Inherits RadioButton
    Public ReadOnly Property Values As ContentValues

    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
        TextImageRelation = TextImageRelation.ImageBeforeText
    End Sub
End Class

Public Class KryptonLabel
    Inherits Label
    Public Property LabelStyle As LabelStyle
    Public ReadOnly Property Values As ContentValues
    Public ReadOnly Property StateCommon As New PaletteContent

    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub

    Friend Sub Fit()
        If AutoSize Then Size = PreferredSize
        Invalidate()
    End Sub

    Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
        Dim s = MyBase.GetPreferredSize(proposedSize)
        If Image Is Nothing Then Return s
        Return New Size(s.Width + Image.Width + 2, Math.Max(s.Height, Image.Height + 2))
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        If Image Is Nothing Then
            MyBase.OnPaint(e)
            Return
        End If
        ' Image at the left, text beside it.
        e.Graphics.DrawImage(Image, 1, Math.Max(0, (Height - Image.Height) \ 2), Image.Width, Image.Height)
        Dim r As New Rectangle(Image.Width + 3, 0, Width - Image.Width - 3, Height)
        TextRenderer.DrawText(e.Graphics, Text, Font, r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
    End Sub
End Class

Public Class KryptonLinkLabel
    Inherits KryptonLabel
    Public Event LinkClicked As EventHandler

    Public Sub New()
        ForeColor = Color.Blue
        Cursor = Cursors.Hand
        Font = New Font(Font, FontStyle.Underline)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent LinkClicked(Me, EventArgs.Empty)
    End Sub
End Class

Public Class KryptonHeader
    Inherits Control
    Public ReadOnly Property Values As HeaderValues
    Public ReadOnly Property StateCommon As New PaletteDouble
    Public ReadOnly Property ButtonSpecs As ButtonSpecCollection

    Public Sub New()
        Values = New HeaderValues(Me)
        ButtonSpecs = New ButtonSpecCollection(Me, 2)
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        ForeColor = Color.FromArgb(21, 66, 139)
    End Sub

    Protected Overrides ReadOnly Property DefaultSize As Size
        Get
            Return New Size(200, 30)
        End Get
    End Property

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        ButtonSpecs.Arrange()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        Dim back = StateCommon.Back
        If Width > 0 AndAlso Height > 0 Then
            Using b As New LinearGradientBrush(ClientRectangle, If(back.Color1.IsEmpty, Color.FromArgb(227, 239, 255), back.Color1),
                                               If(back.Color2.IsEmpty, Color.FromArgb(188, 207, 231), back.Color2), LinearGradientMode.Vertical)
                g.FillRectangle(b, ClientRectangle)
            End Using
        End If
        Dim x = 4
        If Values.Image IsNot Nothing Then
            g.DrawImage(Values.Image, x, Math.Max(0, (Height - Values.Image.Height) \ 2), Values.Image.Width, Values.Image.Height)
            x += Values.Image.Width + 4
        End If
        Const flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
        Using bold As New Font(Font, FontStyle.Bold)
            TextRenderer.DrawText(g, Text, bold, New Rectangle(x, 0, Width - x, Height), ForeColor, flags)
            If Text <> "" Then x += TextRenderer.MeasureText(g, Text, bold).Width + 4
        End Using
        TextRenderer.DrawText(g, Values.Description, Font, New Rectangle(x, 0, Width - x, Height), ForeColor, flags)
        MyBase.OnPaint(e)
    End Sub
End Class

Public Class KryptonGroup
    Inherits Control
    Implements ISupportInitialize
    Public ReadOnly Property Panel As New KryptonGroupPanel
    Public ReadOnly Property StateCommon As PaletteDouble

    Public Sub New()
        StateCommon = New PaletteDouble(, Sub()
                                              PerformLayout()
                                              Invalidate()
                                          End Sub)
        SetStyle(ControlStyles.ResizeRedraw, True)
        Controls.Add(Panel)
    End Sub

    Protected Overrides ReadOnly Property DefaultSize As Size
        Get
            Return New Size(150, 150)
        End Get
    End Property

    Private Function Has(side As PaletteDrawBorders) As Integer
        Return If((StateCommon.Border.DrawBorders And side) <> 0, 1, 0)
    End Function

    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        PlacePanel()
    End Sub

    ' Layout is suspended while the designer builds the form; anchored children need the size now.
    Protected Overrides Sub OnSizeChanged(e As EventArgs)
        MyBase.OnSizeChanged(e)
        PlacePanel()
    End Sub

    Private Sub PlacePanel()
        Dim l = Has(PaletteDrawBorders.Left), t = Has(PaletteDrawBorders.Top)
        Panel.SetBounds(l, t, Width - l - Has(PaletteDrawBorders.Right), Height - t - Has(PaletteDrawBorders.Bottom))
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim c = StateCommon.Border.Color1
        Using p As New Pen(If(c.IsEmpty, Color.FromArgb(133, 158, 191), c))
            If Has(PaletteDrawBorders.Top) = 1 Then e.Graphics.DrawLine(p, 0, 0, Width - 1, 0)
            If Has(PaletteDrawBorders.Bottom) = 1 Then e.Graphics.DrawLine(p, 0, Height - 1, Width - 1, Height - 1)
            If Has(PaletteDrawBorders.Left) = 1 Then e.Graphics.DrawLine(p, 0, 0, 0, Height - 1)
            If Has(PaletteDrawBorders.Right) = 1 Then e.Graphics.DrawLine(p, Width - 1, 0, Width - 1, Height - 1)
        End Using
        MyBase.OnPaint(e)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonGroupPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize
    Public ReadOnly Property StateCommon As PaletteBack

    Public Sub New()
        StateCommon = New PaletteBack(Sub() BackgroundImage = StateCommon.Image)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonTextBox
    Inherits TextBox
    Public ReadOnly Property StateCommon As PaletteDouble

    Public Sub New()
        StateCommon = New PaletteDouble(Sub() BackColor = StateCommon.Back.Color1)
    End Sub
End Class

Public Class KryptonMaskedTextBox
    Inherits MaskedTextBox
End Class

Public Class KryptonRichTextBox
    Inherits RichTextBox
End Class

Public Class KryptonComboBox
    Inherits ComboBox
    Implements ISupportInitialize
    Public ReadOnly Property ButtonSpecs As ButtonSpecCollection

    Public Sub New()
        ButtonSpecs = New ButtonSpecCollection(Me, SystemInformation.VerticalScrollBarWidth + 2)
    End Sub

    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        ButtonSpecs.Arrange()
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonListBox
    Inherits ListBox
End Class

Public Class KryptonNumericUpDown
    Inherits NumericUpDown
End Class

Public Class KryptonTrackBar
    Inherits TrackBar

    Public Sub New()
        AutoSize = False
    End Sub

    Public Property BackStyle As PaletteBackStyle
    Public Property DrawBackground As Boolean
    Public Property TrackBarSize As PaletteTrackBarSize
End Class

Public Class KryptonDateTimePicker
    Inherits DateTimePicker
    Public Property CalendarTodayDate As Date
    Public Property CalendarTodayText As String
    Public Property ValueNullable As Object
End Class

Public Class KryptonBorderEdge
    Inherits Control
    Private _orientation As Orientation

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Orientation As Orientation
        Get
            Return _orientation
        End Get
        Set(value As Orientation)
            _orientation = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using b As New SolidBrush(Color.FromArgb(133, 158, 191))
            e.Graphics.FillRectangle(b, 0, 0, If(_orientation = Orientation.Vertical, 1, Width), If(_orientation = Orientation.Vertical, Height, 1))
        End Using
        MyBase.OnPaint(e)
    End Sub
End Class
