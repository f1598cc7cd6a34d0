Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'POZOR: Následující procedura je vyžadována pro Návrháře Windows Forms
    'Může být upravována v Návrháři Windows Forms.  
    'Neupravovujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'KryptonBorderEdge22
        '
        Me.KryptonBorderEdge22.Location = New System.Drawing.Point(554, 258)
        Me.KryptonBorderEdge22.Name = "KryptonBorderEdge22"
        Me.KryptonBorderEdge22.Size = New System.Drawing.Size(59, 1)
        Me.KryptonBorderEdge22.Text = "KryptonBorderEdge22"
        '
        'btnMinStart
        '
        Me.btnMinStart.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ToolStripItem
        Me.btnMinStart.Enabled = False
        Me.btnMinStart.Location = New System.Drawing.Point(554, 259)
        Me.btnMinStart.Name = "btnMinStart"
        Me.btnMinStart.Size = New System.Drawing.Size(59, 40)
        Me.btnMinStart.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnMinStart.TabIndex = 29
        Me.btnMinStart.TabStop = False
        Me.btnMinStart.Values.Image = CType(resources.GetObject("btnMinStart.Values.Image"), System.Drawing.Image)
        Me.btnMinStart.Values.Text = ""
        '
        'KryptonButton4
        '
        Me.KryptonButton4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ToolStripItem
        Me.KryptonButton4.Location = New System.Drawing.Point(554, 218)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(59, 40)
        Me.KryptonButton4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton4.TabIndex = 28
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.Text = ""
        '
        'btnStart
        '
        Me.btnStart.Enabled = False
        Me.btnStart.Location = New System.Drawing.Point(440, 218)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(113, 81)
        Me.btnStart.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnStart.TabIndex = 27
        Me.btnStart.TabStop = False
        Me.btnStart.Values.Image = CType(resources.GetObject("btnStart.Values.Image"), System.Drawing.Image)
        Me.btnStart.Values.Text = ""
        '
        'lblNázev
        '
        Me.lblNázev.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNázev.Location = New System.Drawing.Point(0, 0)
        Me.lblNázev.Name = "lblNázev"
        Me.lblNázev.Size = New System.Drawing.Size(623, 30)
        Me.lblNázev.TabIndex = 26
        Me.lblNázev.Values.Description = ""
        Me.lblNázev.Values.Heading = "Gold! EasyStart"
        Me.lblNázev.Values.Image = Nothing
        '
        'txDescription
        '
        Me.txDescription.Location = New System.Drawing.Point(440, 90)
        Me.txDescription.Name = "txDescription"
        Me.txDescription.ReadOnly = True
        Me.txDescription.Size = New System.Drawing.Size(173, 81)
        Me.txDescription.TabIndex = 23
        Me.txDescription.TabStop = False
        Me.txDescription.Text = "0" & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(10) & "5"
        '
        'imgSlide
        '
        Me.imgSlide.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[False]
        Me.imgSlide.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSlide.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.imgSlide.Location = New System.Drawing.Point(10, 39)
        Me.imgSlide.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.imgSlide.LookAndFeel.UseDefaultLookAndFeel = False
        Me.imgSlide.Name = "imgSlide"
        Me.imgSlide.ScrollButtonFadeAnimationTime = 500
        Me.imgSlide.Size = New System.Drawing.Size(424, 260)
        Me.imgSlide.TabIndex = 22
        Me.imgSlide.Text = "ImageSlider1"
        '
        'pbScore
        '
        Me.pbScore.EditValue = "50"
        Me.pbScore.Location = New System.Drawing.Point(440, 39)
        Me.pbScore.Name = "pbScore"
        Me.pbScore.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pbScore.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pbScore.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.pbScore.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pbScore.Properties.Maximum = 125
        Me.pbScore.Properties.PercentView = False
        Me.pbScore.Properties.ShowTitle = True
        Me.pbScore.Properties.Step = 0
        Me.pbScore.Size = New System.Drawing.Size(173, 19)
        Me.pbScore.TabIndex = 21
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SmallLabel
        Me.KryptonLabel20.Location = New System.Drawing.Point(517, 185)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel20.StateCommon.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel20.TabIndex = 36
        Me.KryptonLabel20.Values.Text = "-"
        '
        'KryptonGroup7
        '
        Me.KryptonGroup7.Location = New System.Drawing.Point(11, 117)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        '
        'KryptonGroup7.Panel
        '
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP3)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge21)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP0)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP1)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge20)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP5)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge19)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP8)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge18)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP7)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge17)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP4)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge16)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP6)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge15)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP9)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge14)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge13)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP10)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnP2)
        Me.KryptonGroup7.Size = New System.Drawing.Size(227, 310)
        Me.KryptonGroup7.TabIndex = 5
        '
        'btnP3
        '
        Me.btnP3.Location = New System.Drawing.Point(12, 68)
        Me.btnP3.Name = "btnP3"
        Me.btnP3.Size = New System.Drawing.Size(201, 28)
        Me.btnP3.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP3.TabIndex = 19
        Me.btnP3.TabStop = False
        Me.btnP3.Values.Text = ""
        '
        'KryptonBorderEdge21
        '
        Me.KryptonBorderEdge21.Location = New System.Drawing.Point(12, 270)
        Me.KryptonBorderEdge21.Name = "KryptonBorderEdge21"
        Me.KryptonBorderEdge21.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge21.Text = "KryptonBorderEdge21"
        '
        'btnP0
        '
        Me.btnP0.Checked = True
        Me.btnP0.Location = New System.Drawing.Point(36, 17)
        Me.btnP0.Name = "btnP0"
        Me.btnP0.Size = New System.Drawing.Size(36, 16)
        Me.btnP0.TabIndex = 27
        Me.btnP0.TabStop = False
        Me.btnP0.Values.Text = "KryptonCheckButton20"
        Me.btnP0.Visible = False
        '
        'btnP1
        '
        Me.btnP1.Location = New System.Drawing.Point(12, 10)
        Me.btnP1.Name = "btnP1"
        Me.btnP1.Size = New System.Drawing.Size(201, 28)
        Me.btnP1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP1.TabIndex = 17
        Me.btnP1.TabStop = False
        Me.btnP1.Values.Text = ""
        '
        'KryptonBorderEdge20
        '
        Me.KryptonBorderEdge20.Location = New System.Drawing.Point(12, 241)
        Me.KryptonBorderEdge20.Name = "KryptonBorderEdge20"
        Me.KryptonBorderEdge20.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge20.Text = "KryptonBorderEdge20"
        '
        'btnP5
        '
        Me.btnP5.Location = New System.Drawing.Point(12, 126)
        Me.btnP5.Name = "btnP5"
        Me.btnP5.Size = New System.Drawing.Size(201, 28)
        Me.btnP5.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP5.TabIndex = 21
        Me.btnP5.TabStop = False
        Me.btnP5.Values.Text = ""
        '
        'KryptonBorderEdge19
        '
        Me.KryptonBorderEdge19.Location = New System.Drawing.Point(12, 212)
        Me.KryptonBorderEdge19.Name = "KryptonBorderEdge19"
        Me.KryptonBorderEdge19.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge19.Text = "KryptonBorderEdge19"
        '
        'btnP8
        '
        Me.btnP8.Location = New System.Drawing.Point(12, 213)
        Me.btnP8.Name = "btnP8"
        Me.btnP8.Size = New System.Drawing.Size(201, 28)
        Me.btnP8.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP8.TabIndex = 24
        Me.btnP8.TabStop = False
        Me.btnP8.Values.Text = ""
        '
        'KryptonBorderEdge18
        '
        Me.KryptonBorderEdge18.Location = New System.Drawing.Point(12, 183)
        Me.KryptonBorderEdge18.Name = "KryptonBorderEdge18"
        Me.KryptonBorderEdge18.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge18.Text = "KryptonBorderEdge18"
        '
        'btnP7
        '
        Me.btnP7.Location = New System.Drawing.Point(12, 184)
        Me.btnP7.Name = "btnP7"
        Me.btnP7.Size = New System.Drawing.Size(201, 28)
        Me.btnP7.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP7.TabIndex = 23
        Me.btnP7.TabStop = False
        Me.btnP7.Values.Text = ""
        '
        'KryptonBorderEdge17
        '
        Me.KryptonBorderEdge17.Location = New System.Drawing.Point(12, 154)
        Me.KryptonBorderEdge17.Name = "KryptonBorderEdge17"
        Me.KryptonBorderEdge17.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge17.Text = "KryptonBorderEdge17"
        '
        'btnP4
        '
        Me.btnP4.Location = New System.Drawing.Point(12, 97)
        Me.btnP4.Name = "btnP4"
        Me.btnP4.Size = New System.Drawing.Size(201, 28)
        Me.btnP4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP4.TabIndex = 20
        Me.btnP4.TabStop = False
        Me.btnP4.Values.Text = ""
        '
        'KryptonBorderEdge16
        '
        Me.KryptonBorderEdge16.Location = New System.Drawing.Point(12, 125)
        Me.KryptonBorderEdge16.Name = "KryptonBorderEdge16"
        Me.KryptonBorderEdge16.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge16.Text = "KryptonBorderEdge16"
        '
        'btnP6
        '
        Me.btnP6.Location = New System.Drawing.Point(12, 155)
        Me.btnP6.Name = "btnP6"
        Me.btnP6.Size = New System.Drawing.Size(201, 28)
        Me.btnP6.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP6.TabIndex = 22
        Me.btnP6.TabStop = False
        Me.btnP6.Values.Text = ""
        '
        'KryptonBorderEdge15
        '
        Me.KryptonBorderEdge15.Location = New System.Drawing.Point(12, 96)
        Me.KryptonBorderEdge15.Name = "KryptonBorderEdge15"
        Me.KryptonBorderEdge15.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge15.Text = "KryptonBorderEdge15"
        '
        'btnP9
        '
        Me.btnP9.Location = New System.Drawing.Point(12, 242)
        Me.btnP9.Name = "btnP9"
        Me.btnP9.Size = New System.Drawing.Size(201, 28)
        Me.btnP9.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP9.TabIndex = 25
        Me.btnP9.TabStop = False
        Me.btnP9.Values.Text = ""
        '
        'KryptonBorderEdge14
        '
        Me.KryptonBorderEdge14.Location = New System.Drawing.Point(12, 67)
        Me.KryptonBorderEdge14.Name = "KryptonBorderEdge14"
        Me.KryptonBorderEdge14.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge14.Text = "KryptonBorderEdge14"
        '
        'KryptonBorderEdge13
        '
        Me.KryptonBorderEdge13.Location = New System.Drawing.Point(12, 38)
        Me.KryptonBorderEdge13.Name = "KryptonBorderEdge13"
        Me.KryptonBorderEdge13.Size = New System.Drawing.Size(201, 1)
        Me.KryptonBorderEdge13.Text = "KryptonBorderEdge13"
        '
        'btnP10
        '
        Me.btnP10.Location = New System.Drawing.Point(12, 271)
        Me.btnP10.Name = "btnP10"
        Me.btnP10.Size = New System.Drawing.Size(201, 28)
        Me.btnP10.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP10.TabIndex = 26
        Me.btnP10.TabStop = False
        Me.btnP10.Values.Text = ""
        '
        'btnP2
        '
        Me.btnP2.Location = New System.Drawing.Point(12, 39)
        Me.btnP2.Name = "btnP2"
        Me.btnP2.Size = New System.Drawing.Size(201, 28)
        Me.btnP2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnP2.TabIndex = 18
        Me.btnP2.TabStop = False
        Me.btnP2.Values.Text = ""
        '
        'KryptonGroup6
        '
        Me.KryptonGroup6.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        '
        'KryptonGroup6.Panel
        '
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge12)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge11)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge10)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge9)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge8)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge7)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge5)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge4)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnNextSekce3)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnNextSekce2)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnNextSekce1)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnSTop)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS10)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS5)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS2)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS6)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS9)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS4)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS8)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS7)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS1)
        Me.KryptonGroup6.Panel.Controls.Add(Me.btnS3)
        Me.KryptonGroup6.Size = New System.Drawing.Size(858, 100)
        Me.KryptonGroup6.TabIndex = 16
        '
        'KryptonBorderEdge12
        '
        Me.KryptonBorderEdge12.AutoSize = False
        Me.KryptonBorderEdge12.Location = New System.Drawing.Point(660, 7)
        Me.KryptonBorderEdge12.Name = "KryptonBorderEdge12"
        Me.KryptonBorderEdge12.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge12.Text = "KryptonBorderEdge12"
        '
        'KryptonBorderEdge11
        '
        Me.KryptonBorderEdge11.AutoSize = False
        Me.KryptonBorderEdge11.Location = New System.Drawing.Point(596, 7)
        Me.KryptonBorderEdge11.Name = "KryptonBorderEdge11"
        Me.KryptonBorderEdge11.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge11.Text = "KryptonBorderEdge11"
        '
        'KryptonBorderEdge10
        '
        Me.KryptonBorderEdge10.AutoSize = False
        Me.KryptonBorderEdge10.Location = New System.Drawing.Point(532, 7)
        Me.KryptonBorderEdge10.Name = "KryptonBorderEdge10"
        Me.KryptonBorderEdge10.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge10.Text = "KryptonBorderEdge10"
        '
        'KryptonBorderEdge9
        '
        Me.KryptonBorderEdge9.AutoSize = False
        Me.KryptonBorderEdge9.Location = New System.Drawing.Point(468, 7)
        Me.KryptonBorderEdge9.Name = "KryptonBorderEdge9"
        Me.KryptonBorderEdge9.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge9.Text = "KryptonBorderEdge9"
        '
        'KryptonBorderEdge8
        '
        Me.KryptonBorderEdge8.AutoSize = False
        Me.KryptonBorderEdge8.Location = New System.Drawing.Point(404, 7)
        Me.KryptonBorderEdge8.Name = "KryptonBorderEdge8"
        Me.KryptonBorderEdge8.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge8.Text = "KryptonBorderEdge8"
        '
        'KryptonBorderEdge7
        '
        Me.KryptonBorderEdge7.AutoSize = False
        Me.KryptonBorderEdge7.Location = New System.Drawing.Point(340, 7)
        Me.KryptonBorderEdge7.Name = "KryptonBorderEdge7"
        Me.KryptonBorderEdge7.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge7.Text = "KryptonBorderEdge7"
        '
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.AutoSize = False
        Me.KryptonBorderEdge6.Location = New System.Drawing.Point(276, 7)
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge6.Text = "KryptonBorderEdge6"
        '
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.AutoSize = False
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(212, 7)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.AutoSize = False
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(148, 7)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(78, 7)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'btnNextSekce3
        '
        Me.btnNextSekce3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ToolStripItem
        Me.btnNextSekce3.Location = New System.Drawing.Point(739, 65)
        Me.btnNextSekce3.Name = "btnNextSekce3"
        Me.btnNextSekce3.Size = New System.Drawing.Size(107, 25)
        Me.btnNextSekce3.TabIndex = 18
        Me.btnNextSekce3.TabStop = False
        Me.btnNextSekce3.Values.Text = "21-30"
        '
        'btnNextSekce2
        '
        Me.btnNextSekce2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ToolStripItem
        Me.btnNextSekce2.Location = New System.Drawing.Point(739, 36)
        Me.btnNextSekce2.Name = "btnNextSekce2"
        Me.btnNextSekce2.Size = New System.Drawing.Size(107, 25)
        Me.btnNextSekce2.TabIndex = 20
        Me.btnNextSekce2.TabStop = False
        Me.btnNextSekce2.Values.Text = "11-20"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(732, 7)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(1, 83)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'btnNextSekce1
        '
        Me.btnNextSekce1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ToolStripItem
        Me.btnNextSekce1.Checked = True
        Me.btnNextSekce1.Location = New System.Drawing.Point(739, 7)
        Me.btnNextSekce1.Name = "btnNextSekce1"
        Me.btnNextSekce1.Size = New System.Drawing.Size(107, 25)
        Me.btnNextSekce1.TabIndex = 19
        Me.btnNextSekce1.TabStop = False
        Me.btnNextSekce1.Values.Text = "1-10"
        '
        'btnSTop
        '
        Me.btnSTop.Checked = True
        Me.btnSTop.Location = New System.Drawing.Point(9, 7)
        Me.btnSTop.Name = "btnSTop"
        Me.btnSTop.Size = New System.Drawing.Size(63, 83)
        Me.btnSTop.TabIndex = 0
        Me.btnSTop.TabStop = False
        Me.btnSTop.Values.Image = CType(resources.GetObject("btnSTop.Values.Image"), System.Drawing.Image)
        Me.btnSTop.Values.Text = ""
        '
        'btnS10
        '
        Me.btnS10.Location = New System.Drawing.Point(661, 7)
        Me.btnS10.Name = "btnS10"
        Me.btnS10.Size = New System.Drawing.Size(63, 83)
        Me.btnS10.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS10.TabIndex = 10
        Me.btnS10.TabStop = False
        Me.btnS10.Values.Text = ""
        '
        'btnS5
        '
        Me.btnS5.Location = New System.Drawing.Point(341, 7)
        Me.btnS5.Name = "btnS5"
        Me.btnS5.Size = New System.Drawing.Size(63, 83)
        Me.btnS5.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS5.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS5.TabIndex = 5
        Me.btnS5.TabStop = False
        Me.btnS5.Values.Text = ""
        '
        'btnS2
        '
        Me.btnS2.Location = New System.Drawing.Point(149, 7)
        Me.btnS2.Name = "btnS2"
        Me.btnS2.Size = New System.Drawing.Size(63, 83)
        Me.btnS2.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS2.TabIndex = 2
        Me.btnS2.TabStop = False
        Me.btnS2.Values.Text = ""
        '
        'btnS6
        '
        Me.btnS6.Location = New System.Drawing.Point(405, 7)
        Me.btnS6.Name = "btnS6"
        Me.btnS6.Size = New System.Drawing.Size(63, 83)
        Me.btnS6.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS6.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS6.TabIndex = 6
        Me.btnS6.TabStop = False
        Me.btnS6.Values.Text = ""
        '
        'btnS9
        '
        Me.btnS9.Location = New System.Drawing.Point(597, 7)
        Me.btnS9.Name = "btnS9"
        Me.btnS9.Size = New System.Drawing.Size(63, 83)
        Me.btnS9.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS9.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS9.TabIndex = 9
        Me.btnS9.TabStop = False
        Me.btnS9.Values.Text = ""
        '
        'btnS4
        '
        Me.btnS4.Location = New System.Drawing.Point(277, 7)
        Me.btnS4.Name = "btnS4"
        Me.btnS4.Size = New System.Drawing.Size(63, 83)
        Me.btnS4.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS4.TabIndex = 4
        Me.btnS4.TabStop = False
        Me.btnS4.Values.Text = ""
        '
        'btnS8
        '
        Me.btnS8.Location = New System.Drawing.Point(533, 7)
        Me.btnS8.Name = "btnS8"
        Me.btnS8.Size = New System.Drawing.Size(63, 83)
        Me.btnS8.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS8.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS8.TabIndex = 8
        Me.btnS8.TabStop = False
        Me.btnS8.Values.Text = ""
        '
        'btnS7
        '
        Me.btnS7.Location = New System.Drawing.Point(469, 7)
        Me.btnS7.Name = "btnS7"
        Me.btnS7.Size = New System.Drawing.Size(63, 83)
        Me.btnS7.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS7.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS7.TabIndex = 7
        Me.btnS7.TabStop = False
        Me.btnS7.Values.Text = ""
        '
        'btnS1
        '
        Me.btnS1.Location = New System.Drawing.Point(85, 7)
        Me.btnS1.Name = "btnS1"
        Me.btnS1.Size = New System.Drawing.Size(63, 83)
        Me.btnS1.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS1.TabIndex = 1
        Me.btnS1.TabStop = False
        Me.btnS1.Values.Text = ""
        '
        'btnS3
        '
        Me.btnS3.Location = New System.Drawing.Point(213, 7)
        Me.btnS3.Name = "btnS3"
        Me.btnS3.Size = New System.Drawing.Size(63, 83)
        Me.btnS3.StateCheckedNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS3.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnS3.TabIndex = 3
        Me.btnS3.TabStop = False
        Me.btnS3.Values.Text = ""
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.KryptonGroup9)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage7.Text = "Editor položek"
        '
        'KryptonGroup9
        '
        Me.KryptonGroup9.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup9.Name = "KryptonGroup9"
        '
        'KryptonGroup9.Panel
        '
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lblStarts)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge28)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton24)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonGroup16)
        Me.KryptonGroup9.Panel.Controls.Add(Me.cbNázevOkna)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLinkLabel8)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLinkLabel7)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLinkLabel6)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton23)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbCíl)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton20)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLinkLabel5)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge35)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonPanel1)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton10)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel28)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel27)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge29)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton9)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton8)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel53)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonGroup9.Panel.Controls.Add(Me.numPoložka)
        Me.KryptonGroup9.Panel.Controls.Add(Me.numSekce)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel24)
        Me.KryptonGroup9.Panel.Controls.Add(Me.btnZrusitZmeny)
        Me.KryptonGroup9.Panel.Controls.Add(Me.btnNovyZaznam)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLinkLabel2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.btnEditUlož)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonGroup20)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbObrázek1)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge27)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel23)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton5)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton7)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbDlouhýPopis)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbZpráva)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbPopisek)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbObrázek2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge26)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbNázev)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lbEditorÚprava)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonHeader8)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lblCilNeexistuje)
        Me.KryptonGroup9.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup9.TabIndex = 8
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SmallLabel
        Me.KryptonLabel40.Location = New System.Drawing.Point(583, 41)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel40.StateCommon.Image.ImageV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel40.TabIndex = 167
        Me.KryptonLabel40.Values.Image = CType(resources.GetObject("KryptonLabel40.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel40.Values.Text = "Povinné údaje"
        '
        'lblStarts
        '
        Me.lblStarts.Location = New System.Drawing.Point(496, 63)
        Me.lblStarts.Name = "lblStarts"
        Me.lblStarts.Size = New System.Drawing.Size(10, 20)
        Me.lblStarts.TabIndex = 161
        Me.lblStarts.Values.Text = " "
        '
        'KryptonBorderEdge28
        '
        Me.KryptonBorderEdge28.AutoSize = False
        Me.KryptonBorderEdge28.Location = New System.Drawing.Point(523, 117)
        Me.KryptonBorderEdge28.Name = "KryptonBorderEdge28"
        Me.KryptonBorderEdge28.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge28.Size = New System.Drawing.Size(1, 88)
        Me.KryptonBorderEdge28.Text = "KryptonBorderEdge28"
        '
        'KryptonButton24
        '
        Me.KryptonButton24.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ToolStripItem
        Me.KryptonButton24.Location = New System.Drawing.Point(598, 140)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.Size = New System.Drawing.Size(91, 25)
        Me.KryptonButton24.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonButton24.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonButton24.StateCommon.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.KryptonButton24.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton24.TabIndex = 156
        Me.KryptonButton24.TabStop = False
        Me.KryptonButton24.Values.Text = "Hledat online"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(524, 114)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel25.TabIndex = 155
        Me.KryptonLabel25.Values.Text = "Obrázek 2:"
        '
        'KryptonGroup16
        '
        Me.KryptonGroup16.Location = New System.Drawing.Point(369, 141)
        Me.KryptonGroup16.Name = "KryptonGroup16"
    End Sub
End Class
