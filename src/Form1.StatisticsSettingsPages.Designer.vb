Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: Následující postup je vyžadován pro Návrháře formulářů systému Windows.
    'Můžete jej upravit pomocí Návrháře formulářů systému Windows. 
    'Neupravujte jej pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tbSearchitem.Location = New System.Drawing.Point(413, 39)
        Me.tbSearchitem.Name = "tbSearchitem"
        Me.tbSearchitem.Size = New System.Drawing.Size(162, 20)
        Me.tbSearchitem.TabIndex = 9
        Me.tbSearchitem.TabStop = False
        Me.webAdressa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.webAdressa.Location = New System.Drawing.Point(236, 8)
        Me.webAdressa.Name = "webAdressa"
        Me.webAdressa.Size = New System.Drawing.Size(55, 20)
        Me.webAdressa.TabIndex = 12
        Me.webAdressa.TabStop = False
        Me.webAdressa.Visible = False
        Me.KryptonButton14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton14.Location = New System.Drawing.Point(581, 37)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.Size = New System.Drawing.Size(128, 25)
        Me.KryptonButton14.TabIndex = 10
        Me.KryptonButton14.TabStop = False
        Me.KryptonButton14.Values.Text = "Vyhledat obrázek"
        Me.KryptonHeader11.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader11.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader11.Name = "KryptonHeader11"
        Me.KryptonHeader11.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader11.TabIndex = 0
        Me.KryptonHeader11.Values.Description = ""
        Me.KryptonHeader11.Values.Heading = "Najít obrázek online"
        Me.KryptonHeader11.Values.Image = Nothing
        Me.KryptonGroup18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup18.Location = New System.Drawing.Point(11, 70)
        Me.KryptonGroup18.Name = "KryptonGroup18"
        '
        'KryptonGroup18.Panel
        '
        Me.KryptonGroup18.Panel.Controls.Add(Me.WebBrowser1)
        Me.KryptonGroup18.Size = New System.Drawing.Size(834, 334)
        Me.KryptonGroup18.TabIndex = 11
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(832, 332)
        Me.WebBrowser1.TabIndex = 10
        Me.WebBrowser1.TabStop = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add((Me.KryptonGroup19))
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage3.Text = "Statistiky"
        '
        'KryptonGroup19
        '
        Me.KryptonGroup19.Location = New System.Drawing.Point(10, 9)
        Me.KryptonGroup19.Name = "KryptonGroup19"
        '
        'KryptonGroup19.Panel
        '
        Me.KryptonGroup19.Panel.Controls.Add(Me.KryptonGroup21)
        Me.KryptonGroup19.Panel.Controls.Add(Me.KryptonHeader14)
        Me.KryptonGroup19.Panel.Controls.Add(Me.TextBox3)
        Me.KryptonGroup19.Panel.Controls.Add(Me.tbwebtemp)
        Me.KryptonGroup19.Panel.Controls.Add(Me.lbStat)
        Me.KryptonGroup19.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup19.TabIndex = 29
        '
        'KryptonGroup21
        '
        Me.KryptonGroup21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup21.Location = New System.Drawing.Point(14, 43)
        Me.KryptonGroup21.Name = "KryptonGroup21"
        '
        'KryptonGroup21.Panel
        '
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonButton26)
        Me.KryptonGroup21.Panel.Controls.Add(Me.panStat)
        Me.KryptonGroup21.Panel.Controls.Add(Me.tbFinA1)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonButton25)
        Me.KryptonGroup21.Panel.Controls.Add(Me.tbFinA2)
        Me.KryptonGroup21.Panel.Controls.Add(Me.tbFinB1)
        Me.KryptonGroup21.Panel.Controls.Add(Me.tbFinB2)
        Me.KryptonGroup21.Panel.Controls.Add(Me.wbStats)
        Me.KryptonGroup21.Size = New System.Drawing.Size(831, 357)
        Me.KryptonGroup21.TabIndex = 11
        '
        'KryptonButton26
        '
        Me.KryptonButton26.Location = New System.Drawing.Point(728, 196)
        Me.KryptonButton26.Name = "KryptonButton26"
        Me.KryptonButton26.Size = New System.Drawing.Size(72, 25)
        Me.KryptonButton26.TabIndex = 29
        Me.KryptonButton26.TabStop = False
        Me.KryptonButton26.Values.Text = "Týden"
        Me.KryptonButton26.Visible = False
        '
        'panStat
        '
        Me.panStat.Location = New System.Drawing.Point(232, 81)
        Me.panStat.Name = "panStat"
        '
        'panStat.Panel
        '
        Me.panStat.Panel.Controls.Add(Me.KryptonButton35)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton34)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton32)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton30)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton29)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton33)
        Me.panStat.Panel.Controls.Add(Me.KryptonLabel38)
        Me.panStat.Panel.Controls.Add(Me.KryptonLabel22)
        Me.panStat.Panel.Controls.Add(Me.rbDetailní)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton31)
        Me.panStat.Panel.Controls.Add(Me.rbJednoduchý)
        Me.panStat.Panel.Controls.Add(Me.KryptonLabel36)
        Me.panStat.Panel.Controls.Add(Me.KryptonLabel34)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton28)
        Me.panStat.Panel.Controls.Add(Me.KryptonLabel26)
        Me.panStat.Panel.Controls.Add(Me.tbStatEnd)
        Me.panStat.Panel.Controls.Add(Me.tbStatStart)
        Me.panStat.Panel.Controls.Add(Me.KryptonButton27)
        Me.panStat.Panel.Controls.Add(Me.pbGenerování)
        Me.panStat.Panel.Controls.Add(Me.KryptonHeader16)
        Me.panStat.Size = New System.Drawing.Size(365, 193)
        Me.panStat.TabIndex = 34
        '
        'KryptonButton35
        '
        Me.KryptonButton35.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton35.Location = New System.Drawing.Point(301, 153)
        Me.KryptonButton35.Name = "KryptonButton35"
        Me.KryptonButton35.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton35.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton35.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton35.TabIndex = 80
        Me.KryptonButton35.TabStop = False
        Me.KryptonButton35.Values.Image = CType(resources.GetObject("KryptonButton35.Values.Image"), System.Drawing.Image)
        Me.KryptonButton35.Values.Text = "2M"
        '
        'KryptonButton34
        '
        Me.KryptonButton34.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton34.Location = New System.Drawing.Point(244, 154)
        Me.KryptonButton34.Name = "KryptonButton34"
        Me.KryptonButton34.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton34.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton34.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton34.TabIndex = 79
        Me.KryptonButton34.TabStop = False
        Me.KryptonButton34.Values.Image = CType(resources.GetObject("KryptonButton34.Values.Image"), System.Drawing.Image)
        Me.KryptonButton34.Values.Text = "1R"
        '
        'KryptonButton32
        '
        Me.KryptonButton32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton32.Location = New System.Drawing.Point(244, 122)
        Me.KryptonButton32.Name = "KryptonButton32"
        Me.KryptonButton32.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton32.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton32.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton32.TabIndex = 78
        Me.KryptonButton32.TabStop = False
        Me.KryptonButton32.Values.Image = CType(resources.GetObject("KryptonButton32.Values.Image"), System.Drawing.Image)
        Me.KryptonButton32.Values.Text = "6M"
        '
        'KryptonButton30
        '
        Me.KryptonButton30.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton30.Location = New System.Drawing.Point(244, 90)
        Me.KryptonButton30.Name = "KryptonButton30"
        Me.KryptonButton30.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton30.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton30.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton30.TabIndex = 76
        Me.KryptonButton30.TabStop = False
        Me.KryptonButton30.Values.Image = CType(resources.GetObject("KryptonButton30.Values.Image"), System.Drawing.Image)
        Me.KryptonButton30.Values.Text = "2M"
        '
        'KryptonButton29
        '
        Me.KryptonButton29.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton29.Location = New System.Drawing.Point(244, 58)
        Me.KryptonButton29.Name = "KryptonButton29"
        Me.KryptonButton29.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton29.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton29.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton29.TabIndex = 74
        Me.KryptonButton29.TabStop = False
        Me.KryptonButton29.Values.Image = CType(resources.GetObject("KryptonButton29.Values.Image"), System.Drawing.Image)
        Me.KryptonButton29.Values.Text = "1M"
        '
        'KryptonButton33
        '
        Me.KryptonButton33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton33.Location = New System.Drawing.Point(301, 122)
        Me.KryptonButton33.Name = "KryptonButton33"
        Me.KryptonButton33.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton33.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton33.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton33.TabIndex = 77
        Me.KryptonButton33.TabStop = False
        Me.KryptonButton33.Values.Image = CType(resources.GetObject("KryptonButton33.Values.Image"), System.Drawing.Image)
        Me.KryptonButton33.Values.Text = "1M"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel38.Location = New System.Drawing.Point(237, 35)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel38.TabIndex = 72
        Me.KryptonLabel38.Values.Text = "Zrychlené volby"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel22.Location = New System.Drawing.Point(7, 161)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(231, 20)
        Me.KryptonLabel22.TabIndex = 71
        Me.KryptonLabel22.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLabel22.Values.Text = "Bližší informace naleznete v nápovědě"
        '
        'rbDetailní
        '
        Me.rbDetailní.Location = New System.Drawing.Point(135, 105)
        Me.rbDetailní.Name = "rbDetailní"
        Me.rbDetailní.Size = New System.Drawing.Size(85, 20)
        Me.rbDetailní.TabIndex = 70
        Me.rbDetailní.Values.Image = CType(resources.GetObject("rbDetailní.Values.Image"), System.Drawing.Image)
        Me.rbDetailní.Values.Text = "Detailní"
        '
        'KryptonButton31
        '
        Me.KryptonButton31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton31.Location = New System.Drawing.Point(301, 90)
        Me.KryptonButton31.Name = "KryptonButton31"
        Me.KryptonButton31.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton31.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton31.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton31.TabIndex = 75
        Me.KryptonButton31.TabStop = False
        Me.KryptonButton31.Values.Image = CType(resources.GetObject("KryptonButton31.Values.Image"), System.Drawing.Image)
        Me.KryptonButton31.Values.Text = "2T"
        '
        'rbJednoduchý
        '
        Me.rbJednoduchý.Checked = True
        Me.rbJednoduchý.Location = New System.Drawing.Point(24, 105)
        Me.rbJednoduchý.Name = "rbJednoduchý"
        Me.rbJednoduchý.Size = New System.Drawing.Size(109, 20)
        Me.rbJednoduchý.TabIndex = 69
        Me.rbJednoduchý.Values.Image = CType(resources.GetObject("rbJednoduchý.Values.Image"), System.Drawing.Image)
        Me.rbJednoduchý.Values.Text = "Jednoduchý"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel36.Location = New System.Drawing.Point(9, 82)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(67, 20)
        Me.KryptonLabel36.TabIndex = 68
        Me.KryptonLabel36.Values.Text = "Typ grafu"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel34.Location = New System.Drawing.Point(9, 35)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel34.TabIndex = 67
        Me.KryptonLabel34.Values.Text = "Rozsah"
        '
        'KryptonButton28
        '
        Me.KryptonButton28.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton28.Location = New System.Drawing.Point(301, 58)
        Me.KryptonButton28.Name = "KryptonButton28"
        Me.KryptonButton28.Size = New System.Drawing.Size(51, 26)
        Me.KryptonButton28.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton28.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton28.TabIndex = 73
        Me.KryptonButton28.TabStop = False
        Me.KryptonButton28.Values.Image = CType(resources.GetObject("KryptonButton28.Values.Image"), System.Drawing.Image)
        Me.KryptonButton28.Values.Text = "1T"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(119, 55)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(15, 20)
        Me.KryptonLabel26.TabIndex = 37
        Me.KryptonLabel26.Values.Text = "-"
        '
        'tbStatEnd
        '
        Me.tbStatEnd.CalendarTodayDate = New Date(CType(0, Long))
        Me.tbStatEnd.CalendarTodayText = "Dnes:"
        Me.tbStatEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tbStatEnd.Location = New System.Drawing.Point(139, 55)
        Me.tbStatEnd.Name = "tbStatEnd"
        Me.tbStatEnd.Size = New System.Drawing.Size(83, 21)
        Me.tbStatEnd.TabIndex = 21
        Me.tbStatEnd.ValueNullable = New Date(2013, 1, 18, 0, 0, 0, 0)
        '
        'tbStatStart
        '
        Me.tbStatStart.CalendarTodayDate = New Date(CType(0, Long))
        Me.tbStatStart.CalendarTodayText = "Dnes:"
        Me.tbStatStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tbStatStart.Location = New System.Drawing.Point(31, 55)
        Me.tbStatStart.Name = "tbStatStart"
        Me.tbStatStart.Size = New System.Drawing.Size(83, 21)
        Me.tbStatStart.TabIndex = 20
        Me.tbStatStart.ValueNullable = New Date(2013, 1, 18, 0, 0, 0, 0)
        '
        'KryptonButton27
        '
        Me.KryptonButton27.Location = New System.Drawing.Point(9, 131)
        Me.KryptonButton27.Name = "KryptonButton27"
        Me.KryptonButton27.Size = New System.Drawing.Size(225, 26)
        Me.KryptonButton27.TabIndex = 24
        Me.KryptonButton27.TabStop = False
        Me.KryptonButton27.Values.Text = "Zobrazit"
        '
        'pbGenerování
        '
        Me.pbGenerování.EditValue = "0"
        Me.pbGenerování.Location = New System.Drawing.Point(9, 131)
        Me.pbGenerování.Name = "pbGenerování"
        Me.pbGenerování.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pbGenerování.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pbGenerování.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.pbGenerování.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pbGenerování.Properties.PercentView = False
        Me.pbGenerování.Properties.Step = 0
        Me.pbGenerování.Size = New System.Drawing.Size(218, 26)
        Me.pbGenerování.TabIndex = 33
        '
        'KryptonHeader16
        '
        Me.KryptonHeader16.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny6})
        Me.KryptonHeader16.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader16.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader16.Name = "KryptonHeader16"
        Me.KryptonHeader16.Size = New System.Drawing.Size(363, 30)
        Me.KryptonHeader16.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader16.TabIndex = 27
        Me.KryptonHeader16.Values.Description = ""
        Me.KryptonHeader16.Values.Heading = "Zobrazení statistik"
        Me.KryptonHeader16.Values.Image = Nothing
        '
        'ButtonSpecAny6
        '
        Me.ButtonSpecAny6.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Close
        Me.ButtonSpecAny6.UniqueName = "090423F93ED1484E2A83EB7B948BA98A"
        '
        'tbFinA1
        '
        Me.tbFinA1.Location = New System.Drawing.Point(647, 13)
        Me.tbFinA1.Multiline = True
        Me.tbFinA1.Name = "tbFinA1"
        Me.tbFinA1.Size = New System.Drawing.Size(72, 64)
        Me.tbFinA1.TabIndex = 23
        Me.tbFinA1.Text = resources.GetString("tbFinA1.Text")
        Me.tbFinA1.Visible = False
        '
        'KryptonButton25
        '
        Me.KryptonButton25.Location = New System.Drawing.Point(647, 196)
        Me.KryptonButton25.Name = "KryptonButton25"
        Me.KryptonButton25.Size = New System.Drawing.Size(72, 25)
        Me.KryptonButton25.TabIndex = 19
        Me.KryptonButton25.TabStop = False
        Me.KryptonButton25.Values.Text = "Generovat"
        Me.KryptonButton25.Visible = False
        '
        'tbFinA2
        '
        Me.tbFinA2.Location = New System.Drawing.Point(647, 121)
        Me.tbFinA2.Multiline = True
        Me.tbFinA2.Name = "tbFinA2"
        Me.tbFinA2.Size = New System.Drawing.Size(72, 68)
        Me.tbFinA2.TabIndex = 24
        Me.tbFinA2.Text = resources.GetString("tbFinA2.Text")
        Me.tbFinA2.Visible = False
        '
        'tbFinB1
        '
        Me.tbFinB1.Location = New System.Drawing.Point(728, 13)
        Me.tbFinB1.Multiline = True
        Me.tbFinB1.Name = "tbFinB1"
        Me.tbFinB1.Size = New System.Drawing.Size(72, 64)
        Me.tbFinB1.TabIndex = 31
        Me.tbFinB1.Text = resources.GetString("tbFinB1.Text")
        Me.tbFinB1.Visible = False
        '
        'tbFinB2
        '
        Me.tbFinB2.Location = New System.Drawing.Point(728, 121)
        Me.tbFinB2.Multiline = True
        Me.tbFinB2.Name = "tbFinB2"
        Me.tbFinB2.Size = New System.Drawing.Size(72, 68)
        Me.tbFinB2.TabIndex = 32
        Me.tbFinB2.Text = resources.GetString("tbFinB2.Text")
        Me.tbFinB2.Visible = False
        '
        'wbStats
        '
        Me.wbStats.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbStats.IsWebBrowserContextMenuEnabled = False
        Me.wbStats.Location = New System.Drawing.Point(0, 0)
        Me.wbStats.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbStats.Name = "wbStats"
        Me.wbStats.ScriptErrorsSuppressed = True
        Me.wbStats.Size = New System.Drawing.Size(829, 355)
        Me.wbStats.TabIndex = 27
        Me.wbStats.TabStop = False
        Me.wbStats.Visible = False
        '
        'KryptonHeader14
        '
        Me.KryptonHeader14.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny5})
        Me.KryptonHeader14.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader14.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader14.Name = "KryptonHeader14"
        Me.KryptonHeader14.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader14.TabIndex = 0
        Me.KryptonHeader14.Values.Description = ""
        Me.KryptonHeader14.Values.Heading = "Statistiky"
        Me.KryptonHeader14.Values.Image = Nothing
        '
        'ButtonSpecAny5
        '
        Me.ButtonSpecAny5.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.ButtonSpecAny5.Text = "Zobrazení statistik"
        Me.ButtonSpecAny5.UniqueName = "505A796FA062474B6CBB4A66D4EDE91E"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(353, 138)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(50, 49)
        Me.TextBox3.TabIndex = 25
        Me.TextBox3.Visible = False
        '
        'tbwebtemp
        '
        Me.tbwebtemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbwebtemp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbwebtemp.Location = New System.Drawing.Point(301, 267)
        Me.tbwebtemp.Name = "tbwebtemp"
        Me.tbwebtemp.Size = New System.Drawing.Size(31, 33)
        Me.tbwebtemp.TabIndex = 28
        Me.tbwebtemp.Text = ""
        '
        'lbStat
        '
        Me.lbStat.FormattingEnabled = True
        Me.lbStat.Location = New System.Drawing.Point(287, 157)
        Me.lbStat.Name = "lbStat"
        Me.lbStat.Size = New System.Drawing.Size(45, 30)
        Me.lbStat.TabIndex = 22
        Me.lbStat.Visible = False
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.panVolbaPozadí)
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup13)
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup5)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage9.Text = "Nastavení"
        '
        'panVolbaPozadí
        '
        Me.panVolbaPozadí.Location = New System.Drawing.Point(322, 11)
        Me.panVolbaPozadí.Name = "panVolbaPozadí"
        '
        'panVolbaPozadí.Panel
        '
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonLinkLabel9)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP01)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.LayoutCorY)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonLabel39)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.LayoutCorX)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP00)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP02)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP03)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.tbUrlLayout)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.cbLayouts)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP01)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonHeader20)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.PictureBox2)
        Me.panVolbaPozadí.Size = New System.Drawing.Size(546, 151)
        Me.panVolbaPozadí.TabIndex = 21
        '
        'KryptonLinkLabel9
        '
        Me.KryptonLinkLabel9.Location = New System.Drawing.Point(319, 120)
        Me.KryptonLinkLabel9.Name = "KryptonLinkLabel9"
        Me.KryptonLinkLabel9.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel9.TabIndex = 34
        Me.KryptonLinkLabel9.TabStop = False
        Me.KryptonLinkLabel9.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel9.Values.Text = ""
        '
        'btnVP01
        '
        Me.btnVP01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVP01.Location = New System.Drawing.Point(350, 115)
        Me.btnVP01.Name = "btnVP01"
        Me.btnVP01.Size = New System.Drawing.Size(184, 25)
        Me.btnVP01.TabIndex = 17
        Me.btnVP01.TabStop = False
        Me.btnVP01.Values.Text = "Použít styl"
        '
        'LayoutCorY
        '
        Me.LayoutCorY.Location = New System.Drawing.Point(465, 39)
        Me.LayoutCorY.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LayoutCorY.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.LayoutCorY.Name = "LayoutCorY"
        Me.LayoutCorY.Size = New System.Drawing.Size(40, 22)
        Me.LayoutCorY.TabIndex = 33
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(314, 39)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel39.TabIndex = 31
        Me.KryptonLabel39.Values.Text = "Oprava umístění"
        '
        'LayoutCorX
        '
        Me.LayoutCorX.Location = New System.Drawing.Point(419, 39)
        Me.LayoutCorX.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LayoutCorX.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.LayoutCorX.Name = "LayoutCorX"
        Me.LayoutCorX.Size = New System.Drawing.Size(40, 22)
        Me.LayoutCorX.TabIndex = 32
        '
        'btnVP00
        '
        Me.btnVP00.Location = New System.Drawing.Point(423, 91)
        Me.btnVP00.Name = "btnVP00"
        Me.btnVP00.Size = New System.Drawing.Size(111, 25)
        Me.btnVP00.TabIndex = 21
        Me.btnVP00.TabStop = False
        Me.btnVP00.Values.Text = "Stáhnout"
        '
        'btnVP02
        '
        Me.btnVP02.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnVP02.Location = New System.Drawing.Point(314, 91)
        Me.btnVP02.Name = "btnVP02"
        Me.btnVP02.Size = New System.Drawing.Size(110, 25)
        Me.btnVP02.TabIndex = 18
        Me.btnVP02.TabStop = False
        Me.btnVP02.Values.Text = "Získat více stylů"
        '
        'lblVP03
        '
        Me.lblVP03.Location = New System.Drawing.Point(314, 66)
        Me.lblVP03.Name = "lblVP03"
        Me.lblVP03.Size = New System.Drawing.Size(42, 20)
        Me.lblVP03.TabIndex = 20
        Me.lblVP03.Values.Text = "Přidat"
        '
        'tbUrlLayout
        '
        Me.tbUrlLayout.Location = New System.Drawing.Point(360, 66)
        Me.tbUrlLayout.Name = "tbUrlLayout"
        Me.tbUrlLayout.Size = New System.Drawing.Size(174, 20)
        Me.tbUrlLayout.TabIndex = 19
        '
        'cbLayouts
        '
        Me.cbLayouts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLayouts.DropDownWidth = 204
        Me.cbLayouts.Location = New System.Drawing.Point(140, 39)
        Me.cbLayouts.Name = "cbLayouts"
        Me.cbLayouts.Size = New System.Drawing.Size(168, 21)
        Me.cbLayouts.TabIndex = 9
        '
        'lblVP01
        '
        Me.lblVP01.Location = New System.Drawing.Point(13, 39)
        Me.lblVP01.Name = "lblVP01"
        Me.lblVP01.Size = New System.Drawing.Size(115, 20)
        Me.lblVP01.TabIndex = 14
        Me.lblVP01.Values.Text = "Nainstalované styly"
        '
        'KryptonHeader20
        '
        Me.KryptonHeader20.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader20.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader20.Name = "KryptonHeader20"
        Me.KryptonHeader20.Size = New System.Drawing.Size(544, 30)
        Me.KryptonHeader20.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader20.TabIndex = 0
        Me.KryptonHeader20.Values.Description = ""
        Me.KryptonHeader20.Values.Heading = "Volba pozadí"
        Me.KryptonHeader20.Values.Image = Nothing
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(13, 65)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(295, 75)
        Me.PictureBox2.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipX
        Me.PictureBox2.TabIndex = 10
        '
        'KryptonGroup13
        '
        Me.KryptonGroup13.Location = New System.Drawing.Point(11, 167)
        Me.KryptonGroup13.Name = "KryptonGroup13"
        '
        'KryptonGroup13.Panel
        '
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton18)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonGroup13.Panel.Controls.Add(Me.ImageSlider4)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton16)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton17)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel64)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonHeader12)
        Me.KryptonGroup13.Panel.Controls.Add(Me.tbVyhledávač)
        Me.KryptonGroup13.Size = New System.Drawing.Size(858, 260)
        Me.KryptonGroup13.TabIndex = 20
        '
        'KryptonButton18
        '
        Me.KryptonButton18.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton18.Location = New System.Drawing.Point(132, 219)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(157, 25)
        Me.KryptonButton18.TabIndex = 23
        Me.KryptonButton18.TabStop = False
        Me.KryptonButton18.Values.Text = "Vyzkoušet hledání"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(130, 65)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(308, 84)
        Me.KryptonLabel33.TabIndex = 22
        Me.KryptonLabel33.Values.Text = resources.GetString("KryptonLabel33.Values.Text")
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(130, 39)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(392, 20)
        Me.KryptonLabel32.TabIndex = 21
        Me.KryptonLabel32.Values.Text = "Pro správné nastavení vyhledávače obrázků projděte následující kroky:"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(130, 155)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(51, 20)
        Me.KryptonLabel31.TabIndex = 20
        Me.KryptonLabel31.Values.Text = "Adresa:"
        '
        'ImageSlider4
        '
        Me.ImageSlider4.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider4.Enabled = False
        Me.ImageSlider4.Images.Add(CType(resources.GetObject("ImageSlider4.Images"), System.Drawing.Image))
        Me.ImageSlider4.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider4.Location = New System.Drawing.Point(14, 39)
        Me.ImageSlider4.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider4.Name = "ImageSlider4"
        Me.ImageSlider4.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider4.Size = New System.Drawing.Size(110, 205)
        Me.ImageSlider4.TabIndex = 5
        Me.ImageSlider4.Text = "ImageSlider1"
        '
        'KryptonButton16
        '
        Me.KryptonButton16.Location = New System.Drawing.Point(686, 219)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(157, 25)
        Me.KryptonButton16.TabIndex = 18
        Me.KryptonButton16.TabStop = False
        Me.KryptonButton16.Values.Text = "Uložit"
        '
        'KryptonButton17
        '
        Me.KryptonButton17.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton17.Location = New System.Drawing.Point(686, 181)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.Size = New System.Drawing.Size(157, 25)
        Me.KryptonButton17.TabIndex = 19
        Me.KryptonButton17.TabStop = False
        Me.KryptonButton17.Values.Text = "Nahradit Paprika za *GES*"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Location = New System.Drawing.Point(130, 181)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(537, 36)
        Me.KryptonLabel64.TabIndex = 17
        Me.KryptonLabel64.Values.Text = "- V adrese najděte slovo Paprika a nahraďte ho za *GES* nebo klikněte na automati" & _
            "cké nahrazení" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Uložte změny a vyzkoušejte hledání obrázků"
        '
        'KryptonHeader12
        '
        Me.KryptonHeader12.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader12.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader12.Name = "KryptonHeader12"
        Me.KryptonHeader12.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader12.TabIndex = 0
        Me.KryptonHeader12.Values.Description = ""
        Me.KryptonHeader12.Values.Heading = "Nastavení vyhledávače obrázků"
        Me.KryptonHeader12.Values.Image = Nothing
        '
        'tbVyhledávač
        '
        Me.tbVyhledávač.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbVyhledávač.Location = New System.Drawing.Point(187, 155)
        Me.tbVyhledávač.Name = "tbVyhledávač"
        Me.tbVyhledávač.Size = New System.Drawing.Size(656, 20)
        Me.tbVyhledávač.TabIndex = 16
        Me.tbVyhledávač.TabStop = False
        '
        'KryptonGroup5
        '
        Me.KryptonGroup5.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup5.Name = "KryptonGroup5"

    End Sub
End Class
