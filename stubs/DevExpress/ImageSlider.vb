' Stand-in for DevExpress WinForms: ImageSlider, showing one image at a time.
Namespace XtraEditors.Controls
    Public Class ImageSlider
        Inherits Control
        Implements ISupportInitialize

        Private index As Integer

        Public Sub New()
            Images = New SliderImages(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Images As SliderImages
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings
        Public Property AnimationTime As Integer
        Public Property ScrollButtonFadeAnimationTime As Integer
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property LayoutMode As ImageLayoutMode

        Public ReadOnly Property CurrentImageIndex As Integer
            Get
                Return index
            End Get
        End Property

        Friend Sub ShowImage(i As Integer)
            index = Math.Max(0, Math.Min(i, Images.Count - 1))
            Invalidate()
        End Sub

        Public Sub SlideNext()
            ShowImage(index + 1)
        End Sub

        Public Sub SlidePrev()
            ShowImage(index - 1)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Images.Count = 0 Then Return
            Dim img As Image = Images(index)
            If img Is Nothing Then Return
            Dim s As Single = 1
            If LayoutMode = ImageLayoutMode.ZoomInside Then s = Math.Min(Width / img.Width, Height / img.Height)
            Dim w As Single = img.Width * s, h As Single = img.Height * s
            e.Graphics.DrawImage(img, (Width - w) / 2, (Height - h) / 2, w, h)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SliderImages
        Private ReadOnly owner As ImageSlider
        Private ReadOnly list As New List(Of Image)

        Friend Sub New(owner As ImageSlider)
            Me.owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Image
            Get
                Return list(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Sub Add(image As Image)
            list.Add(image)
            owner.ShowImage(owner.CurrentImageIndex)
        End Sub

        Public Sub Clear()
            list.Clear()
            owner.ShowImage(0)
        End Sub

        Public Sub RemoveAt(index As Integer)
            list.RemoveAt(index)
            owner.ShowImage(owner.CurrentImageIndex)
        End Sub
    End Class
End Namespace
