Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'KryptonGroup16.Panel
        '
        Me.KryptonGroup16.Panel.Controls.Add(Me.pbTest1)
        Me.KryptonGroup16.Size = New System.Drawing.Size(150, 64)
        Me.KryptonGroup16.TabIndex = 154
        '
        'pbTest1
        '
        Me.pbTest1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbTest1.Location = New System.Drawing.Point(0, 0)
        Me.pbTest1.Name = "pbTest1"
        Me.pbTest1.Size = New System.Drawing.Size(148, 62)
        Me.pbTest1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTest1.TabIndex = 0
        Me.pbTest1.TabStop = False
        '
        'cbNázevOkna
        '
        Me.cbNázevOkna.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny2})
        Me.cbNázevOkna.DropDownWidth = 220
        Me.cbNázevOkna.Location = New System.Drawing.Point(272, 63)
        Me.cbNázevOkna.Name = "cbNázevOkna"
        Me.cbNázevOkna.Size = New System.Drawing.Size(220, 21)
        Me.cbNázevOkna.TabIndex = 2
        '
        'ButtonSpecAny2
        '
        Me.ButtonSpecAny2.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Close
        '
        'KryptonLinkLabel8
        '
        Me.KryptonLinkLabel8.Location = New System.Drawing.Point(825, 115)
        Me.KryptonLinkLabel8.Name = "KryptonLinkLabel8"
        Me.KryptonLinkLabel8.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel8.TabIndex = 153
        Me.KryptonLinkLabel8.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel8.Values.Text = ""
        '
        'KryptonLinkLabel7
        '
        Me.KryptonLinkLabel7.Location = New System.Drawing.Point(499, 115)
        Me.KryptonLinkLabel7.Name = "KryptonLinkLabel7"
        Me.KryptonLinkLabel7.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel7.TabIndex = 152
        Me.KryptonLinkLabel7.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel7.Values.Text = ""
        '
        'KryptonLinkLabel6
        '
        Me.KryptonLinkLabel6.Location = New System.Drawing.Point(499, 88)
        Me.KryptonLinkLabel6.Name = "KryptonLinkLabel6"
        Me.KryptonLinkLabel6.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel6.TabIndex = 151
        Me.KryptonLinkLabel6.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel6.Values.Text = ""
        '
        'KryptonButton23
        '
        Me.KryptonButton23.Location = New System.Drawing.Point(272, 140)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.Size = New System.Drawing.Size(91, 25)
        Me.KryptonButton23.TabIndex = 150
        Me.KryptonButton23.Values.Text = "Hledat online"
        '
        'tbCíl
        '
        Me.tbCíl.AllowDrop = True
        Me.tbCíl.Location = New System.Drawing.Point(272, 87)
        Me.tbCíl.Name = "tbCíl"
        Me.tbCíl.Size = New System.Drawing.Size(225, 20)
        Me.tbCíl.TabIndex = 3
        '
        'KryptonButton20
        '
        Me.KryptonButton20.Location = New System.Drawing.Point(524, 86)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(70, 25)
        Me.KryptonButton20.TabIndex = 149
        Me.KryptonButton20.Values.Text = "Procházet"
        Me.KryptonButton20.Visible = False
        '
        'KryptonLinkLabel5
        '
        Me.KryptonLinkLabel5.Location = New System.Drawing.Point(499, 40)
        Me.KryptonLinkLabel5.Name = "KryptonLinkLabel5"
        Me.KryptonLinkLabel5.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel5.TabIndex = 148
        Me.KryptonLinkLabel5.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel5.Values.Text = ""
        '
        'KryptonBorderEdge35
        '
        Me.KryptonBorderEdge35.Location = New System.Drawing.Point(534, 370)
        Me.KryptonBorderEdge35.Name = "KryptonBorderEdge35"
        Me.KryptonBorderEdge35.Size = New System.Drawing.Size(150, 1)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblNáhledSekce)
        Me.KryptonPanel1.Location = New System.Drawing.Point(700, 222)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(146, 183)
        Me.KryptonPanel1.TabIndex = 147
        '
        'lblNáhledSekce
        '
        Me.lblNáhledSekce.Location = New System.Drawing.Point(3, 3)
        Me.lblNáhledSekce.Name = "lblNáhledSekce"
        Me.lblNáhledSekce.Size = New System.Drawing.Size(120, 20)
        Me.lblNáhledSekce.TabIndex = 0
        Me.lblNáhledSekce.Values.Text = "Náhled sekce"
        '
        'KryptonButton10
        '
        Me.KryptonButton10.Location = New System.Drawing.Point(534, 380)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton10.TabIndex = 146
        Me.KryptonButton10.Values.Text = "Smazat položku"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(650, 278)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel28.TabIndex = 145
        Me.KryptonLabel28.Values.Text = "1-10"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(650, 250)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel27.TabIndex = 144
        Me.KryptonLabel27.Values.Text = "1-30"
        '
        'KryptonBorderEdge29
        '
        Me.KryptonBorderEdge29.AutoSize = False
        Me.KryptonBorderEdge29.Location = New System.Drawing.Point(523, 222)
        Me.KryptonBorderEdge29.Name = "KryptonBorderEdge29"
        Me.KryptonBorderEdge29.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge29.Size = New System.Drawing.Size(1, 183)
        '
        'KryptonButton9
        '
        Me.KryptonButton9.Location = New System.Drawing.Point(534, 340)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton9.TabIndex = 143
        Me.KryptonButton9.Values.Text = "Odebrat z pozice"
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Location = New System.Drawing.Point(534, 310)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton8.TabIndex = 142
        Me.KryptonButton8.Values.Text = "Umístit"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Location = New System.Drawing.Point(534, 278)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel53.TabIndex = 141
        Me.KryptonLabel53.Values.Text = "Pozice:"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(534, 250)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel52.TabIndex = 140
        Me.KryptonLabel52.Values.Text = "Sekce:"
        '
        'numPoložka
        '
        Me.numPoložka.Location = New System.Drawing.Point(590, 276)
        Me.numPoložka.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numPoložka.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numPoložka.Name = "numPoložka"
        Me.numPoložka.Size = New System.Drawing.Size(55, 22)
        Me.numPoložka.TabIndex = 12
        '
        'numSekce
        '
        Me.numSekce.Location = New System.Drawing.Point(590, 248)
        Me.numSekce.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numSekce.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSekce.Name = "numSekce"
        Me.numSekce.Size = New System.Drawing.Size(55, 22)
        Me.numSekce.TabIndex = 11
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel24.Location = New System.Drawing.Point(534, 222)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel24.TabIndex = 139
        Me.KryptonLabel24.Values.Text = "Umístění v sekci"
        '
        'btnZrusitZmeny
        '
        Me.btnZrusitZmeny.Location = New System.Drawing.Point(387, 380)
        Me.btnZrusitZmeny.Name = "btnZrusitZmeny"
        Me.btnZrusitZmeny.Size = New System.Drawing.Size(110, 25)
        Me.btnZrusitZmeny.TabIndex = 10
        Me.btnZrusitZmeny.Values.Text = "Zrušit změny"
        '
        'btnNovyZaznam
        '
        Me.btnNovyZaznam.Location = New System.Drawing.Point(11, 380)
        Me.btnNovyZaznam.Name = "btnNovyZaznam"
        Me.btnNovyZaznam.Size = New System.Drawing.Size(180, 25)
        Me.btnNovyZaznam.TabIndex = 138
        Me.btnNovyZaznam.Values.Text = "Nový záznam"
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(499, 249)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel2.TabIndex = 137
        Me.KryptonLinkLabel2.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel2.Values.Text = ""
        '
        'btnEditUlož
        '
        Me.btnEditUlož.Location = New System.Drawing.Point(272, 380)
        Me.btnEditUlož.Name = "btnEditUlož"
        Me.btnEditUlož.Size = New System.Drawing.Size(110, 25)
        Me.btnEditUlož.TabIndex = 9
        Me.btnEditUlož.Values.Text = "Uložit"
        '
        'KryptonGroup20
        '
        Me.KryptonGroup20.Location = New System.Drawing.Point(695, 141)
        Me.KryptonGroup20.Name = "KryptonGroup20"
        '
        'KryptonGroup20.Panel
        '
        Me.KryptonGroup20.Panel.Controls.Add(Me.pbTest2)
        Me.KryptonGroup20.Size = New System.Drawing.Size(150, 64)
        Me.KryptonGroup20.TabIndex = 136
        '
        'pbTest2
        '
        Me.pbTest2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbTest2.Location = New System.Drawing.Point(0, 0)
        Me.pbTest2.Name = "pbTest2"
        Me.pbTest2.Size = New System.Drawing.Size(148, 62)
        Me.pbTest2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTest2.TabIndex = 0
        Me.pbTest2.TabStop = False
        '
        'tbObrázek1
        '
        Me.tbObrázek1.AllowDrop = True
        Me.tbObrázek1.Location = New System.Drawing.Point(272, 114)
        Me.tbObrázek1.Name = "tbObrázek1"
        Me.tbObrázek1.Size = New System.Drawing.Size(225, 20)
        Me.tbObrázek1.TabIndex = 4
        '
        'KryptonBorderEdge27
        '
        Me.KryptonBorderEdge27.Location = New System.Drawing.Point(198, 214)
        Me.KryptonBorderEdge27.Name = "KryptonBorderEdge27"
        Me.KryptonBorderEdge27.Size = New System.Drawing.Size(648, 1)
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(198, 114)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel23.TabIndex = 135
        Me.KryptonLabel23.Values.Text = "Obrázek 1:"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(598, 170)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(91, 25)
        Me.KryptonButton5.TabIndex = 134
        Me.KryptonButton5.Values.Text = "Ze schránky"
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Location = New System.Drawing.Point(272, 170)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(91, 25)
        Me.KryptonButton7.TabIndex = 133
        Me.KryptonButton7.Values.Text = "Ze schránky"
        '
        'tbDlouhýPopis
        '
        Me.tbDlouhýPopis.Location = New System.Drawing.Point(272, 248)
        Me.tbDlouhýPopis.Multiline = True
        Me.tbDlouhýPopis.Name = "tbDlouhýPopis"
        Me.tbDlouhýPopis.Size = New System.Drawing.Size(225, 60)
        Me.tbDlouhýPopis.TabIndex = 7
        '
        'tbZpráva
        '
        Me.tbZpráva.Location = New System.Drawing.Point(272, 314)
        Me.tbZpráva.Name = "tbZpráva"
        Me.tbZpráva.Size = New System.Drawing.Size(225, 20)
        Me.tbZpráva.TabIndex = 8
        '
        'tbPopisek
        '
        Me.tbPopisek.Location = New System.Drawing.Point(272, 222)
        Me.tbPopisek.Name = "tbPopisek"
        Me.tbPopisek.Size = New System.Drawing.Size(225, 20)
        Me.tbPopisek.TabIndex = 6
        '
        'tbObrázek2
        '
        Me.tbObrázek2.AllowDrop = True
        Me.tbObrázek2.Location = New System.Drawing.Point(598, 114)
        Me.tbObrázek2.Name = "tbObrázek2"
        Me.tbObrázek2.Size = New System.Drawing.Size(225, 20)
        Me.tbObrázek2.TabIndex = 5
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Location = New System.Drawing.Point(198, 248)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel47.TabIndex = 132
        Me.KryptonLabel47.Values.Text = "Popis:"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(198, 314)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel46.TabIndex = 131
        Me.KryptonLabel46.Values.Text = "Zpráva:"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(198, 222)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel45.TabIndex = 130
        Me.KryptonLabel45.Values.Text = "Popisek:"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(198, 63)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel43.TabIndex = 129
        Me.KryptonLabel43.Values.Text = "Název okna:"
        '
        'KryptonBorderEdge26
        '
        Me.KryptonBorderEdge26.AutoSize = False
        Me.KryptonBorderEdge26.Location = New System.Drawing.Point(194, 39)
        Me.KryptonBorderEdge26.Name = "KryptonBorderEdge26"
        Me.KryptonBorderEdge26.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge26.Size = New System.Drawing.Size(1, 366)
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Location = New System.Drawing.Point(198, 87)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel42.TabIndex = 128
        Me.KryptonLabel42.Values.Text = "Cíl:"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(198, 39)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel37.TabIndex = 127
        Me.KryptonLabel37.Values.Text = "Název:"
        '
        'tbNázev
        '
        Me.tbNázev.Location = New System.Drawing.Point(272, 39)
        Me.tbNázev.Name = "tbNázev"
        Me.tbNázev.Size = New System.Drawing.Size(225, 20)
        Me.tbNázev.TabIndex = 1
        '
        'lbEditorÚprava
        '
        Me.lbEditorÚprava.Location = New System.Drawing.Point(11, 39)
        Me.lbEditorÚprava.Name = "lbEditorÚprava"
        Me.lbEditorÚprava.Size = New System.Drawing.Size(180, 335)
        Me.lbEditorÚprava.TabIndex = 0
        '
        'KryptonHeader8
        '
        Me.KryptonHeader8.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader8.TabIndex = 126
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Editor položek"
        Me.KryptonHeader8.Values.Image = Nothing
        '
        'lblCilNeexistuje
        '
        Me.lblCilNeexistuje.Location = New System.Drawing.Point(598, 87)
        Me.lblCilNeexistuje.Name = "lblCilNeexistuje"
        Me.lblCilNeexistuje.Size = New System.Drawing.Size(120, 20)
        Me.lblCilNeexistuje.TabIndex = 125
        Me.lblCilNeexistuje.Values.Text = "Cíl neexistuje"
        Me.lblCilNeexistuje.Visible = False
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.KryptonGroup11)
        Me.XtraTabPage8.Controls.Add(Me.KryptonGroup10)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage8.Text = "Ikony a jumplist"
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.Location = New System.Drawing.Point(487, 11)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        '
        'KryptonGroup11.Panel
        '
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumpMessEx)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumpMess2)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumpMess)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblNeexistuje2)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump1)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump2)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump3)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump4)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump5)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump6)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump7)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump8)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump9)
        Me.KryptonGroup11.Panel.Controls.Add(Me.btnJump10)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump1)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump2)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump3)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump4)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump5)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump6)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump7)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump8)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump9)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJump10)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo01)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo02)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo03)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo04)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo05)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo06)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo07)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo08)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo09)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumo010)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel49)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lblJumpNáhled)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonBorderEdge30)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonBorderEdge31)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonBorderEdge33)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonBorderEdge40)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonBorderEdge41)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonGroup11.Panel.Controls.Add(Me.numUmístění)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton13)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton12)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel58)
        Me.KryptonGroup11.Panel.Controls.Add(Me.lbJumplistItems)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonHeader10)
        Me.KryptonGroup11.Size = New System.Drawing.Size(382, 416)
        Me.KryptonGroup11.TabIndex = 10
        '
        'lblJumpMessEx
        '
        Me.lblJumpMessEx.Location = New System.Drawing.Point(195, 394)
        Me.lblJumpMessEx.Name = "lblJumpMessEx"
        Me.lblJumpMessEx.Size = New System.Drawing.Size(175, 20)
        Me.lblJumpMessEx.TabIndex = 50
        Me.lblJumpMessEx.Values.Text = ""
        Me.lblJumpMessEx.Visible = False
        '
        'lblJumpMess2
        '
        Me.lblJumpMess2.Location = New System.Drawing.Point(195, 372)
        Me.lblJumpMess2.Name = "lblJumpMess2"
        Me.lblJumpMess2.Size = New System.Drawing.Size(175, 20)
        Me.lblJumpMess2.TabIndex = 49
        Me.lblJumpMess2.Values.Text = "Podrobnosti"
        Me.lblJumpMess2.Visible = False
        '
        'lblJumpMess
        '
        Me.lblJumpMess.Location = New System.Drawing.Point(195, 350)
        Me.lblJumpMess.Name = "lblJumpMess"
        Me.lblJumpMess.Size = New System.Drawing.Size(175, 20)
        Me.lblJumpMess.TabIndex = 48
        Me.lblJumpMess.Values.Text = "Jumplist nelze vytvořit"
        Me.lblJumpMess.Visible = False
        '
        'lblNeexistuje2
        '
        Me.lblNeexistuje2.Location = New System.Drawing.Point(11, 316)
        Me.lblNeexistuje2.Name = "lblNeexistuje2"
        Me.lblNeexistuje2.Size = New System.Drawing.Size(170, 20)
        Me.lblNeexistuje2.TabIndex = 47
        Me.lblNeexistuje2.Values.Text = "Cíl položky neexistuje"
        Me.lblNeexistuje2.Visible = False
        '
        'btnJump1
        '
        Me.btnJump1.Location = New System.Drawing.Point(221, 119)
        Me.btnJump1.Name = "btnJump1"
        Me.btnJump1.Size = New System.Drawing.Size(22, 18)
        Me.btnJump1.TabIndex = 37
        Me.btnJump1.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump1.Values.Text = ""
        Me.btnJump1.Visible = False
        '
        'btnJump2
        '
        Me.btnJump2.Location = New System.Drawing.Point(221, 141)
        Me.btnJump2.Name = "btnJump2"
        Me.btnJump2.Size = New System.Drawing.Size(22, 18)
        Me.btnJump2.TabIndex = 38
        Me.btnJump2.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump2.Values.Text = ""
        Me.btnJump2.Visible = False
        '
        'btnJump3
        '
        Me.btnJump3.Location = New System.Drawing.Point(221, 163)
        Me.btnJump3.Name = "btnJump3"
        Me.btnJump3.Size = New System.Drawing.Size(22, 18)
        Me.btnJump3.TabIndex = 39
        Me.btnJump3.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump3.Values.Text = ""
        Me.btnJump3.Visible = False
        '
        'btnJump4
        '
        Me.btnJump4.Location = New System.Drawing.Point(221, 185)
        Me.btnJump4.Name = "btnJump4"
        Me.btnJump4.Size = New System.Drawing.Size(22, 18)
        Me.btnJump4.TabIndex = 40
        Me.btnJump4.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump4.Values.Text = ""
        Me.btnJump4.Visible = False
        '
        'btnJump5
        '
        Me.btnJump5.Location = New System.Drawing.Point(221, 207)
        Me.btnJump5.Name = "btnJump5"
        Me.btnJump5.Size = New System.Drawing.Size(22, 18)
        Me.btnJump5.TabIndex = 41
        Me.btnJump5.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump5.Values.Text = ""
        Me.btnJump5.Visible = False
        '
        'btnJump6
        '
        Me.btnJump6.Location = New System.Drawing.Point(221, 229)
        Me.btnJump6.Name = "btnJump6"
        Me.btnJump6.Size = New System.Drawing.Size(22, 18)
        Me.btnJump6.TabIndex = 42
        Me.btnJump6.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump6.Values.Text = ""
        Me.btnJump6.Visible = False
        '
        'btnJump7
        '
        Me.btnJump7.Location = New System.Drawing.Point(221, 251)
        Me.btnJump7.Name = "btnJump7"
        Me.btnJump7.Size = New System.Drawing.Size(22, 18)
        Me.btnJump7.TabIndex = 43
        Me.btnJump7.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump7.Values.Text = ""
        Me.btnJump7.Visible = False
        '
        'btnJump8
        '
        Me.btnJump8.Location = New System.Drawing.Point(221, 273)
        Me.btnJump8.Name = "btnJump8"
        Me.btnJump8.Size = New System.Drawing.Size(22, 18)
        Me.btnJump8.TabIndex = 44
        Me.btnJump8.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump8.Values.Text = ""
        Me.btnJump8.Visible = False
        '
        'btnJump9
        '
        Me.btnJump9.Location = New System.Drawing.Point(221, 295)
        Me.btnJump9.Name = "btnJump9"
        Me.btnJump9.Size = New System.Drawing.Size(22, 18)
        Me.btnJump9.TabIndex = 45
        Me.btnJump9.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump9.Values.Text = ""
        Me.btnJump9.Visible = False
        '
        'btnJump10
        '
        Me.btnJump10.Location = New System.Drawing.Point(221, 317)
        Me.btnJump10.Name = "btnJump10"
        Me.btnJump10.Size = New System.Drawing.Size(22, 18)
        Me.btnJump10.TabIndex = 46
        Me.btnJump10.Values.Image = My.Resources.Resources._16_warring
        Me.btnJump10.Values.Text = ""
        Me.btnJump10.Visible = False
        '
        'lblJump1
        '
        Me.lblJump1.Location = New System.Drawing.Point(245, 118)
        Me.lblJump1.Name = "lblJump1"
        Me.lblJump1.Size = New System.Drawing.Size(125, 20)
        Me.lblJump1.TabIndex = 27
        Me.lblJump1.Values.Text = "-"
        '
        'lblJump2
        '
        Me.lblJump2.Location = New System.Drawing.Point(245, 140)
        Me.lblJump2.Name = "lblJump2"
        Me.lblJump2.Size = New System.Drawing.Size(125, 20)
        Me.lblJump2.TabIndex = 28
        Me.lblJump2.Values.Text = "-"
        '
        'lblJump3
        '
        Me.lblJump3.Location = New System.Drawing.Point(245, 162)
        Me.lblJump3.Name = "lblJump3"
        Me.lblJump3.Size = New System.Drawing.Size(125, 20)
        Me.lblJump3.TabIndex = 29
        Me.lblJump3.Values.Text = "-"
        '
        'lblJump4
        '
        Me.lblJump4.Location = New System.Drawing.Point(245, 184)
        Me.lblJump4.Name = "lblJump4"
        Me.lblJump4.Size = New System.Drawing.Size(125, 20)
        Me.lblJump4.TabIndex = 30
        Me.lblJump4.Values.Text = "-"
        '
        'lblJump5
        '
        Me.lblJump5.Location = New System.Drawing.Point(245, 206)
        Me.lblJump5.Name = "lblJump5"
        Me.lblJump5.Size = New System.Drawing.Size(125, 20)
        Me.lblJump5.TabIndex = 31
        Me.lblJump5.Values.Text = "-"
        '
        'lblJump6
        '
        Me.lblJump6.Location = New System.Drawing.Point(245, 228)
        Me.lblJump6.Name = "lblJump6"
        Me.lblJump6.Size = New System.Drawing.Size(125, 20)
        Me.lblJump6.TabIndex = 32
        Me.lblJump6.Values.Text = "-"
        '
        'lblJump7
        '
        Me.lblJump7.Location = New System.Drawing.Point(245, 250)
        Me.lblJump7.Name = "lblJump7"
        Me.lblJump7.Size = New System.Drawing.Size(125, 20)
        Me.lblJump7.TabIndex = 33
        Me.lblJump7.Values.Text = "-"
        '
        'lblJump8
        '
        Me.lblJump8.Location = New System.Drawing.Point(245, 272)
        Me.lblJump8.Name = "lblJump8"
        Me.lblJump8.Size = New System.Drawing.Size(125, 20)
        Me.lblJump8.TabIndex = 34
        Me.lblJump8.Values.Text = "-"
        '
        'lblJump9
        '
        Me.lblJump9.Location = New System.Drawing.Point(245, 294)
        Me.lblJump9.Name = "lblJump9"
        Me.lblJump9.Size = New System.Drawing.Size(125, 20)
        Me.lblJump9.TabIndex = 35
        Me.lblJump9.Values.Text = "-"
        '
        'lblJump10
        '
        Me.lblJump10.Location = New System.Drawing.Point(245, 316)
        Me.lblJump10.Name = "lblJump10"
        Me.lblJump10.Size = New System.Drawing.Size(125, 20)
        Me.lblJump10.TabIndex = 36
        Me.lblJump10.Values.Text = "-"
        '
        'lblJumo01
        '
        Me.lblJumo01.Location = New System.Drawing.Point(195, 118)
        Me.lblJumo01.Name = "lblJumo01"
        Me.lblJumo01.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo01.TabIndex = 17
        Me.lblJumo01.Values.Text = "1."
        '
        'lblJumo02
        '
        Me.lblJumo02.Location = New System.Drawing.Point(195, 140)
        Me.lblJumo02.Name = "lblJumo02"
        Me.lblJumo02.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo02.TabIndex = 18
        Me.lblJumo02.Values.Text = "2."
        '
        'lblJumo03
        '
        Me.lblJumo03.Location = New System.Drawing.Point(195, 162)
        Me.lblJumo03.Name = "lblJumo03"
        Me.lblJumo03.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo03.TabIndex = 19
        Me.lblJumo03.Values.Text = "3."
        '
        'lblJumo04
        '
        Me.lblJumo04.Location = New System.Drawing.Point(195, 184)
        Me.lblJumo04.Name = "lblJumo04"
        Me.lblJumo04.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo04.TabIndex = 20
        Me.lblJumo04.Values.Text = "4."
        '
        'lblJumo05
        '
        Me.lblJumo05.Location = New System.Drawing.Point(195, 206)
        Me.lblJumo05.Name = "lblJumo05"
        Me.lblJumo05.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo05.TabIndex = 21
        Me.lblJumo05.Values.Text = "5."
        '
        'lblJumo06
        '
        Me.lblJumo06.Location = New System.Drawing.Point(195, 228)
        Me.lblJumo06.Name = "lblJumo06"
        Me.lblJumo06.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo06.TabIndex = 22
        Me.lblJumo06.Values.Text = "6."
        '
        'lblJumo07
        '
        Me.lblJumo07.Location = New System.Drawing.Point(195, 250)
        Me.lblJumo07.Name = "lblJumo07"
        Me.lblJumo07.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo07.TabIndex = 23
        Me.lblJumo07.Values.Text = "7."
        '
        'lblJumo08
        '
        Me.lblJumo08.Location = New System.Drawing.Point(195, 272)
        Me.lblJumo08.Name = "lblJumo08"
        Me.lblJumo08.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo08.TabIndex = 24
        Me.lblJumo08.Values.Text = "8."
        '
        'lblJumo09
        '
        Me.lblJumo09.Location = New System.Drawing.Point(195, 294)
        Me.lblJumo09.Name = "lblJumo09"
        Me.lblJumo09.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo09.TabIndex = 25
        Me.lblJumo09.Values.Text = "9."
        '
        'lblJumo010
        '
        Me.lblJumo010.Location = New System.Drawing.Point(195, 316)
        Me.lblJumo010.Name = "lblJumo010"
        Me.lblJumo010.Size = New System.Drawing.Size(26, 20)
        Me.lblJumo010.TabIndex = 26
        Me.lblJumo010.Values.Text = "10."
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Location = New System.Drawing.Point(195, 90)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(175, 20)
        Me.KryptonLabel49.TabIndex = 16
        Me.KryptonLabel49.Values.Text = "Připojené položky"
        '
        'lblJumpNáhled
        '
        Me.lblJumpNáhled.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblJumpNáhled.Location = New System.Drawing.Point(195, 66)
        Me.lblJumpNáhled.Name = "lblJumpNáhled"
        Me.lblJumpNáhled.Size = New System.Drawing.Size(175, 20)
        Me.lblJumpNáhled.TabIndex = 15
        Me.lblJumpNáhled.Values.Text = "Náhled jumplistu"
        '
        'KryptonBorderEdge30
        '
        Me.KryptonBorderEdge30.Location = New System.Drawing.Point(195, 112)
        Me.KryptonBorderEdge30.Name = "KryptonBorderEdge30"
        Me.KryptonBorderEdge30.Size = New System.Drawing.Size(175, 1)
        '
        'KryptonBorderEdge31
        '
        Me.KryptonBorderEdge31.AutoSize = False
        Me.KryptonBorderEdge31.Location = New System.Drawing.Point(188, 39)
        Me.KryptonBorderEdge31.Name = "KryptonBorderEdge31"
        Me.KryptonBorderEdge31.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge31.Size = New System.Drawing.Size(1, 360)
        '
        'KryptonBorderEdge33
        '
        Me.KryptonBorderEdge33.Location = New System.Drawing.Point(195, 342)
        Me.KryptonBorderEdge33.Name = "KryptonBorderEdge33"
        Me.KryptonBorderEdge33.Size = New System.Drawing.Size(175, 1)
        '
        'KryptonBorderEdge40
        '
        Me.KryptonBorderEdge40.Location = New System.Drawing.Point(11, 338)
        Me.KryptonBorderEdge40.Name = "KryptonBorderEdge40"
        Me.KryptonBorderEdge40.Size = New System.Drawing.Size(170, 1)
        '
        'KryptonBorderEdge41
        '
        Me.KryptonBorderEdge41.Location = New System.Drawing.Point(195, 62)
        Me.KryptonBorderEdge41.Name = "KryptonBorderEdge41"
        Me.KryptonBorderEdge41.Size = New System.Drawing.Size(175, 1)
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(195, 39)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel35.TabIndex = 14
        Me.KryptonLabel35.Values.Text = "Pozice:"
        '
        'numUmístění
        '
        Me.numUmístění.Location = New System.Drawing.Point(250, 38)
        Me.numUmístění.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numUmístění.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUmístění.Name = "numUmístění"
        Me.numUmístění.Size = New System.Drawing.Size(50, 22)
        Me.numUmístění.TabIndex = 13
        '
        'KryptonButton13
        '
        Me.KryptonButton13.Location = New System.Drawing.Point(11, 374)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(170, 25)
        Me.KryptonButton13.TabIndex = 12
        Me.KryptonButton13.Values.Text = "Odebrat z jumplistu"
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(11, 344)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(170, 25)
        Me.KryptonButton12.TabIndex = 11
        Me.KryptonButton12.Values.Text = "Přidat do jumplistu"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Location = New System.Drawing.Point(11, 39)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(170, 20)
        Me.KryptonLabel58.TabIndex = 10
        Me.KryptonLabel58.Values.Text = "Položky:"
        '
        'lbJumplistItems
        '
        Me.lbJumplistItems.Location = New System.Drawing.Point(11, 62)
        Me.lbJumplistItems.Name = "lbJumplistItems"
        Me.lbJumplistItems.Size = New System.Drawing.Size(170, 250)
        Me.lbJumplistItems.TabIndex = 9
        '
        'KryptonHeader10
        '
        Me.KryptonHeader10.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader10.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader10.Name = "KryptonHeader10"
        Me.KryptonHeader10.Size = New System.Drawing.Size(380, 30)
        Me.KryptonHeader10.TabIndex = 0
        Me.KryptonHeader10.Values.Description = ""
        Me.KryptonHeader10.Values.Heading = "Jumplist"
        Me.KryptonHeader10.Values.Image = Nothing
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        '
        'KryptonGroup10.Panel
        '
        Me.KryptonGroup10.Panel.Controls.Add(Me.btnIkonaRestart)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton21)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton22)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton11)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel63)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonBorderEdge34)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonBorderEdge32)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonBorderEdge39)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel70)
        Me.KryptonGroup10.Panel.Controls.Add(Me.pbMyImage)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel69)
        Me.KryptonGroup10.Panel.Controls.Add(Me.btnNováIkona)
        Me.KryptonGroup10.Panel.Controls.Add(Me.rbTransBlack)
        Me.KryptonGroup10.Panel.Controls.Add(Me.rbTransWhite)
        Me.KryptonGroup10.Panel.Controls.Add(Me.rbTransNot)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel65)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLinkLabel3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.tbMyPicture)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel68)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel67)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonCheckButton1)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel62)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonCheckButton2)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonListBox2)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel66)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonListBox3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel55)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonHeader9)
        Me.KryptonGroup10.Size = New System.Drawing.Size(470, 416)
        Me.KryptonGroup10.TabIndex = 9
        '
        'btnIkonaRestart
        '
        Me.btnIkonaRestart.Location = New System.Drawing.Point(300, 152)
        Me.btnIkonaRestart.Name = "btnIkonaRestart"
        Me.btnIkonaRestart.Size = New System.Drawing.Size(157, 25)
        Me.btnIkonaRestart.TabIndex = 30
        Me.btnIkonaRestart.Values.Text = "Restartovat program"
        Me.btnIkonaRestart.Visible = False
        '
        'KryptonButton21
        '
        Me.KryptonButton21.Location = New System.Drawing.Point(300, 122)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.Size = New System.Drawing.Size(157, 25)
        Me.KryptonButton21.TabIndex = 29
        Me.KryptonButton21.Values.Text = "Smazat ikonu"
        '
        'KryptonButton22
        '
        Me.KryptonButton22.Location = New System.Drawing.Point(300, 92)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.Size = New System.Drawing.Size(157, 25)
        Me.KryptonButton22.TabIndex = 28
        Me.KryptonButton22.Values.Text = "Přiřadit 26 za sebou"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Location = New System.Drawing.Point(300, 62)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(157, 25)
        Me.KryptonButton11.TabIndex = 27
        Me.KryptonButton11.Values.Text = "Přiřadit k sekci"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel63.Location = New System.Drawing.Point(300, 39)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(157, 20)
        Me.KryptonLabel63.TabIndex = 26
        Me.KryptonLabel63.Values.Text = "Přiřazení ikon"
        '
        'KryptonBorderEdge34
        '
        Me.KryptonBorderEdge34.AutoSize = False
        Me.KryptonBorderEdge34.Location = New System.Drawing.Point(292, 39)
        Me.KryptonBorderEdge34.Name = "KryptonBorderEdge34"
        Me.KryptonBorderEdge34.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge34.Size = New System.Drawing.Size(1, 173)
        '
        'KryptonBorderEdge32
        '
        Me.KryptonBorderEdge32.Location = New System.Drawing.Point(11, 222)
        Me.KryptonBorderEdge32.Name = "KryptonBorderEdge32"
        Me.KryptonBorderEdge32.Size = New System.Drawing.Size(446, 1)
        '
        'KryptonBorderEdge39
        '
        Me.KryptonBorderEdge39.AutoSize = False
        Me.KryptonBorderEdge39.Location = New System.Drawing.Point(292, 230)
        Me.KryptonBorderEdge39.Name = "KryptonBorderEdge39"
        Me.KryptonBorderEdge39.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge39.Size = New System.Drawing.Size(1, 110)
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Location = New System.Drawing.Point(380, 230)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(77, 20)
        Me.KryptonLabel70.TabIndex = 25
        Me.KryptonLabel70.Values.Text = "Originál:"
        '
        'pbMyImage
        '
        Me.pbMyImage.Location = New System.Drawing.Point(380, 255)
        Me.pbMyImage.Name = "pbMyImage"
        Me.pbMyImage.Size = New System.Drawing.Size(77, 83)
        Me.pbMyImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbMyImage.TabIndex = 24
        Me.pbMyImage.TabStop = False
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Location = New System.Drawing.Point(300, 230)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel69.TabIndex = 23
        Me.KryptonLabel69.Values.Text = "Náhled:"
        '
        'btnNováIkona
        '
        Me.btnNováIkona.Location = New System.Drawing.Point(300, 255)
        Me.btnNováIkona.Name = "btnNováIkona"
        Me.btnNováIkona.Size = New System.Drawing.Size(63, 83)
        Me.btnNováIkona.TabIndex = 22
        Me.btnNováIkona.Values.Text = ""
        '
        'rbTransBlack
        '
        Me.rbTransBlack.Location = New System.Drawing.Point(220, 288)
        Me.rbTransBlack.Name = "rbTransBlack"
        Me.rbTransBlack.Size = New System.Drawing.Size(60, 20)
        Me.rbTransBlack.TabIndex = 21
        Me.rbTransBlack.Values.Text = "Černá"
        '
        'rbTransWhite
        '
        Me.rbTransWhite.Location = New System.Drawing.Point(160, 288)
        Me.rbTransWhite.Name = "rbTransWhite"
        Me.rbTransWhite.Size = New System.Drawing.Size(55, 20)
        Me.rbTransWhite.TabIndex = 20
        Me.rbTransWhite.Values.Text = "Bílá"
        '
        'rbTransNot
        '
        Me.rbTransNot.Checked = True
        Me.rbTransNot.Location = New System.Drawing.Point(90, 288)
        Me.rbTransNot.Name = "rbTransNot"
        Me.rbTransNot.Size = New System.Drawing.Size(65, 20)
        Me.rbTransNot.TabIndex = 19
        Me.rbTransNot.Values.Text = "Žádná"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Location = New System.Drawing.Point(11, 288)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel65.TabIndex = 18
        Me.KryptonLabel65.Values.Text = "Průhlednost:"
        '
        'KryptonLinkLabel3
        '
        Me.KryptonLinkLabel3.Location = New System.Drawing.Point(232, 259)
        Me.KryptonLinkLabel3.Name = "KryptonLinkLabel3"
        Me.KryptonLinkLabel3.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel3.TabIndex = 17
        Me.KryptonLinkLabel3.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel3.Values.Text = ""
        '
        'tbMyPicture
        '
        Me.tbMyPicture.AllowDrop = True
        Me.tbMyPicture.Location = New System.Drawing.Point(80, 258)
        Me.tbMyPicture.Name = "tbMyPicture"
        Me.tbMyPicture.Size = New System.Drawing.Size(150, 20)
        Me.tbMyPicture.TabIndex = 16
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Location = New System.Drawing.Point(11, 258)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel68.TabIndex = 15
        Me.KryptonLabel68.Values.Text = "Obrázek:"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel67.Location = New System.Drawing.Point(11, 230)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel67.TabIndex = 14
        Me.KryptonLabel67.Values.Text = "Nová ikona"
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(222, 62)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(63, 83)
        Me.KryptonCheckButton1.TabIndex = 13
        Me.KryptonCheckButton1.Values.Text = ""
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Location = New System.Drawing.Point(222, 39)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel62.TabIndex = 12
        Me.KryptonLabel62.Values.Text = "Vybraná:"
        '
        'KryptonCheckButton2
        '
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(150, 62)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(63, 83)
        Me.KryptonCheckButton2.TabIndex = 11
        Me.KryptonCheckButton2.Values.Text = ""
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(150, 39)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel29.TabIndex = 10
        Me.KryptonLabel29.Values.Text = "Sekce má:"
        '
        'KryptonListBox2
        '
        Me.KryptonListBox2.Location = New System.Drawing.Point(80, 62)
        Me.KryptonListBox2.Name = "KryptonListBox2"
        Me.KryptonListBox2.Size = New System.Drawing.Size(60, 150)
        Me.KryptonListBox2.TabIndex = 9
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.Location = New System.Drawing.Point(80, 39)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel66.TabIndex = 8
        Me.KryptonLabel66.Values.Text = "Ikony:"
        '
        'KryptonListBox3
        '
        Me.KryptonListBox3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.KryptonListBox3.Location = New System.Drawing.Point(11, 62)
        Me.KryptonListBox3.Name = "KryptonListBox3"
        Me.KryptonListBox3.Size = New System.Drawing.Size(60, 150)
        Me.KryptonListBox3.TabIndex = 7
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Location = New System.Drawing.Point(11, 39)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel55.TabIndex = 6
        Me.KryptonLabel55.Values.Text = "Sekce:"
        '
        'KryptonHeader9
        '
        Me.KryptonHeader9.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader9.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader9.Name = "KryptonHeader9"
        Me.KryptonHeader9.Size = New System.Drawing.Size(468, 30)
        Me.KryptonHeader9.TabIndex = 0
        Me.KryptonHeader9.Values.Description = ""
        Me.KryptonHeader9.Values.Heading = "Ikony sekcí"
        Me.KryptonHeader9.Values.Image = Nothing
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup12)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage1.Text = "Hledání obrázků"
        '
        'KryptonGroup12
        '
        Me.KryptonGroup12.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup12.Name = "KryptonGroup12"
        '
        'KryptonGroup12.Panel
        '
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonGroup14)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLinkLabel4)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel59)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton15)
        Me.KryptonGroup12.Panel.Controls.Add(Me.tbSearchitem)
        Me.KryptonGroup12.Panel.Controls.Add(Me.webAdressa)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton14)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonHeader11)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonGroup18)
        Me.KryptonGroup12.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup12.TabIndex = 9
        '
        'KryptonGroup14
        '
        Me.KryptonGroup14.Location = New System.Drawing.Point(180, 70)
        Me.KryptonGroup14.Name = "KryptonGroup14"
        '
        'KryptonGroup14.Panel
        '
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton19)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel30)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonBorderEdge38)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel61)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonBorderEdge36)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel60)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonBorderEdge37)
        Me.KryptonGroup14.Panel.Controls.Add(Me.ImageSlider5)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonHeader13)
        Me.KryptonGroup14.Size = New System.Drawing.Size(500, 230)
        Me.KryptonGroup14.TabIndex = 13
        Me.KryptonGroup14.Visible = False
        '
        'KryptonButton19
        '
        Me.KryptonButton19.Location = New System.Drawing.Point(368, 190)
        Me.KryptonButton19.Name = "KryptonButton19"
        Me.KryptonButton19.Size = New System.Drawing.Size(117, 25)
        Me.KryptonButton19.TabIndex = 8
        Me.KryptonButton19.Values.Text = "Přejít na web"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(140, 156)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(345, 20)
        Me.KryptonLabel30.TabIndex = 7
        Me.KryptonLabel30.Values.Text = "Další návody naleznete na webu programu."
        '
        'KryptonBorderEdge38
        '
        Me.KryptonBorderEdge38.Location = New System.Drawing.Point(140, 148)
        Me.KryptonBorderEdge38.Name = "KryptonBorderEdge38"
        Me.KryptonBorderEdge38.Size = New System.Drawing.Size(345, 1)
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(140, 120)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(345, 20)
        Me.KryptonLabel61.TabIndex = 6
        Me.KryptonLabel61.Values.Text = "Obrázek lze do pole v editoru také přetáhnout."
        '
        'KryptonBorderEdge36
        '
        Me.KryptonBorderEdge36.Location = New System.Drawing.Point(140, 112)
        Me.KryptonBorderEdge36.Name = "KryptonBorderEdge36"
        Me.KryptonBorderEdge36.Size = New System.Drawing.Size(345, 1)
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Location = New System.Drawing.Point(140, 41)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(345, 64)
        Me.KryptonLabel60.TabIndex = 5
        Me.KryptonLabel60.Values.Text = "1. Najděte obrázek a zkopírujte ho do schránky" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. V editoru položek vyberte položku" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. U obrázku klikněte na tlačítko Ze schránky"
        '
        'KryptonBorderEdge37
        '
        Me.KryptonBorderEdge37.AutoSize = False
        Me.KryptonBorderEdge37.Location = New System.Drawing.Point(130, 41)
        Me.KryptonBorderEdge37.Name = "KryptonBorderEdge37"
        Me.KryptonBorderEdge37.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge37.Size = New System.Drawing.Size(1, 175)
        '
        'ImageSlider5
        '
        Me.ImageSlider5.Enabled = False
        Me.ImageSlider5.Images.Add(CType(resources.GetObject("ImageSlider5.Images"), System.Drawing.Image))
        Me.ImageSlider5.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.ImageSlider5.Location = New System.Drawing.Point(14, 41)
        Me.ImageSlider5.Name = "ImageSlider5"
        Me.ImageSlider5.Size = New System.Drawing.Size(110, 175)
        Me.ImageSlider5.TabIndex = 4
        '
        'KryptonHeader13
        '
        Me.KryptonHeader13.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny3})
        Me.KryptonHeader13.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader13.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader13.Name = "KryptonHeader13"
        Me.KryptonHeader13.Size = New System.Drawing.Size(498, 30)
        Me.KryptonHeader13.TabIndex = 0
        Me.KryptonHeader13.Values.Description = ""
        Me.KryptonHeader13.Values.Heading = "Jak přidat obrázek"
        Me.KryptonHeader13.Values.Image = Nothing
        '
        'ButtonSpecAny3
        '
        Me.ButtonSpecAny3.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Close
        '
        'KryptonLinkLabel4
        '
        Me.KryptonLinkLabel4.Location = New System.Drawing.Point(11, 40)
        Me.KryptonLinkLabel4.Name = "KryptonLinkLabel4"
        Me.KryptonLinkLabel4.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLinkLabel4.TabIndex = 14
        Me.KryptonLinkLabel4.Values.Text = "Jak přidat obrázek?"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(318, 39)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel59.TabIndex = 15
        Me.KryptonLabel59.Values.Text = "Hledaný výraz:"
        '
        'KryptonButton15
        '
        Me.KryptonButton15.Location = New System.Drawing.Point(720, 37)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(100, 25)
        Me.KryptonButton15.TabIndex = 16
        Me.KryptonButton15.Values.Text = ""
        Me.KryptonButton15.Visible = False
        '
        'tbSearchitem
        '
    End Sub
End Class
