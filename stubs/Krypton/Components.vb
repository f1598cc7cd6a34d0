' Stand-in for Krypton Toolkit: components, button specs, check set and message box.

Public Class ButtonSpecAny
    Inherits Component
    Public Event Click As EventHandler
    ' The plain button that shows this spec in its owner.
    Friend ReadOnly View As New Button With {.FlatStyle = FlatStyle.Flat, .TabStop = False, .Cursor = Cursors.Hand,
                                             .TextImageRelation = TextImageRelation.ImageBeforeText}
    Private _text As String = ""
    Private _image As Image
    Private _type As PaletteButtonSpecStyle

    Public Sub New()
        View.FlatAppearance.BorderSize = 0
        AddHandler View.Click, Sub() RaiseEvent Click(Me, EventArgs.Empty)
        Sync()
    End Sub

    Public Property Style As PaletteButtonStyle
    Public Property UniqueName As String

    Public Property Text As String
        Get
            Return _text
        End Get
        Set(value As String)
            _text = value
            Sync()
        End Set
    End Property

    Public Property Image As Image
        Get
            Return _image
        End Get
        Set(value As Image)
            _image = value
            Sync()
        End Set
    End Property

    Public Property Type As PaletteButtonSpecStyle
        Get
            Return _type
        End Get
        Set(value As PaletteButtonSpecStyle)
            _type = value
            Sync()
        End Set
    End Property

    Private Sub Sync()
        View.Image = _image
        View.Text = If(_image Is Nothing AndAlso _text = "" AndAlso _type = PaletteButtonSpecStyle.Close, "x", _text)
        View.Parent?.PerformLayout()
    End Sub
End Class

' Button specs of a header or combo box, shown as buttons at the owner's right edge.
Public Class ButtonSpecCollection
    Private ReadOnly _owner As Control
    Private ReadOnly _reserve As Integer
    Private ReadOnly _specs As New List(Of ButtonSpecAny)

    Friend Sub New(owner As Control, reserve As Integer)
        _owner = owner
        _reserve = reserve
    End Sub

    Public Sub Add(spec As ButtonSpecAny)
        _specs.Add(spec)
        _owner.Controls.Add(spec.View)
        Arrange()
    End Sub

    Public Sub AddRange(specs As ButtonSpecAny())
        For Each s In specs
            Add(s)
        Next
    End Sub

    Friend Sub Arrange()
        Dim h = Math.Max(_owner.ClientSize.Height - 4, 8)
        Dim x = _owner.ClientSize.Width - _reserve
        For Each s In _specs
            Dim v = s.View
            Dim w = Math.Max(h, TextRenderer.MeasureText(v.Text, v.Font).Width + If(v.Image Is Nothing, 0, v.Image.Width) + 8)
            x -= w
            v.SetBounds(x, 2, w, h)
        Next
    End Sub
End Class

Public Class KryptonCheckSet
    Inherits Component
    Implements ISupportInitialize
    Public ReadOnly Property CheckButtons As CheckButtonCollection

    Public Sub New()
        CheckButtons = New CheckButtonCollection(Me)
    End Sub

    Public Sub New(container As IContainer)
        Me.New()
        container.Add(Me)
    End Sub

    Public Property CheckedButton As KryptonCheckButton
        Get
            Return CheckButtons.Items.Find(Function(b) b.Checked)
        End Get
        Set(value As KryptonCheckButton)
            If value IsNot Nothing Then value.Checked = True
        End Set
    End Property

    Friend Sub Attach(button As KryptonCheckButton)
        button.CheckSet = Me
        button.AutoCheck = False
        AddHandler button.CheckedChanged, AddressOf ButtonCheckedChanged
        ButtonCheckedChanged(button, EventArgs.Empty)
    End Sub

    Private Sub ButtonCheckedChanged(sender As Object, e As EventArgs)
        If Not DirectCast(sender, KryptonCheckButton).Checked Then Return
        For Each b In CheckButtons.Items
            If b IsNot sender Then b.Checked = False
        Next
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class CheckButtonCollection
    Private ReadOnly _set As KryptonCheckSet
    Friend ReadOnly Items As New List(Of KryptonCheckButton)

    Friend Sub New(owner As KryptonCheckSet)
        _set = owner
    End Sub

    Public Sub Add(button As KryptonCheckButton)
        Items.Add(button)
        _set.Attach(button)
    End Sub
End Class

Public NotInheritable Class KryptonMessageBox
    Private Sub New()
    End Sub

    Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(text, caption, buttons, icon)
    End Function
End Class

Public Class KryptonManager
    Inherits Component

    Public Sub New()
    End Sub

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class KryptonPalette
    Inherits Component

    Public Sub New()
    End Sub

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class
