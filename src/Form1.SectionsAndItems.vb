' Drives the launcher's main view. Section buttons pick a section number, item buttons pick an
' entry, and every value shown comes from the ini7 settings store. A section number is
' zvolenáSekceOd (1, 11 or 21, set by the three range buttons) plus the button's offset. LoadItems
' turns that number into an ItemsSection key and fills the ten item buttons, and LoadAllIkons then
' reads each named entry's Path to attach icons. Choosing an item stores its name in
' zvolenápoložka; LoadDetails fills the detail panel and arms timSlideNext, which adds the entry's
' extra images to imgSlide once. While aktivováno is 0, section buttons 9 and 10 and the second
' range fall back to the first one.
Imports Gold_EasyStart.workIni
Imports ComponentFactory.Krypton.Toolkit
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DrawItemEventArgs
Imports System.Threading
Imports Gold_EasyStart.modify_program
Imports System.Security.Permissions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    ''' <summary>
    ''' Same flow as LoadSection with offset 8, but gated. While aktivováno is 0, section button 1
    ''' is both checked and run, and the not-activated status is shown instead. For example, with
    ''' zvolenáSekceOd at 11 this loads ItemsSection19.
    ''' </summary>
    Private Sub btnS9_Click(sender As Object, e As EventArgs) Handles btnS9.Click
        If aktivováno = 0 Then
            Me.btnS1.Checked = True
            btnS1_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
            Return
        End If

        zvolenásekce = zvolenáSekceOd + 8
        ' LoadItems must run before LoadAllIkons, because the icons are looked up by the button
        ' texts it writes.
        LoadItems()
        LoadAllIkons()

        ' Any failure while building the slider picture, such as a button without an image, is
        ' swallowed. This leaves imgSlide empty and skips the Refresh.
        Try
            imgSlide.Images.Clear()
            imgSlide.Images.Add(ResizeLogo(btnS9.Values.Image, New Size(424, 260), Color.White))
            Me.Refresh()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same as btnS9_Click with offset 9, the highest of the ten buttons; with zvolenáSekceOd at 21
    ''' it loads ItemsSection30.
    ''' </summary>
    Private Sub btnS10_Click(sender As Object, e As EventArgs) Handles btnS10.Click
        If aktivováno = 0 Then
            Me.btnS1.Checked = True
            btnS1_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
            Return
        End If

        zvolenásekce = zvolenáSekceOd + 9
        LoadItems()
        LoadAllIkons()

        Try
            imgSlide.Images.Clear()
            imgSlide.Images.Add(ResizeLogo(btnS10.Values.Image, New Size(424, 260), Color.White))
            Me.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Section buttons 1 to 8 have no activation check and map to offsets 0 to 7 of the current
    ''' range.
    ''' </summary>
    Private Sub btnS1_Click(sender As Object, e As EventArgs) Handles btnS1.Click
        LoadSection(0, btnS1)
    End Sub

    Private Sub btnS2_Click(sender As Object, e As EventArgs) Handles btnS2.Click
        LoadSection(1, btnS2)
    End Sub

    Private Sub btnS3_Click(sender As Object, e As EventArgs) Handles btnS3.Click
        LoadSection(2, btnS3)
    End Sub

    Private Sub btnS4_Click(sender As Object, e As EventArgs) Handles btnS4.Click
        LoadSection(3, btnS4)
    End Sub

    Private Sub btnS5_Click(sender As Object, e As EventArgs) Handles btnS5.Click
        LoadSection(4, btnS5)
    End Sub

    Private Sub btnS6_Click(sender As Object, e As EventArgs) Handles btnS6.Click
        LoadSection(5, btnS6)
    End Sub

    Private Sub btnS7_Click(sender As Object, e As EventArgs) Handles btnS7.Click
        LoadSection(6, btnS7)
    End Sub

    Private Sub btnS8_Click(sender As Object, e As EventArgs) Handles btnS8.Click
        LoadSection(7, btnS8)
    End Sub

    ''' <summary>
    ''' Shows section zvolenáSekceOd + offset as btnS9_Click does, without its activation gate:
    ''' inactive copies are sent to btnS1.
    ''' </summary>
    Private Sub LoadSection(ByVal offset As Integer, ByVal button As KryptonCheckButton)
        ' For example, offset 2 with zvolenáSekceOd at 11 gives section 13, which LoadItems reads
        ' as the ini7 section ItemsSection13.
        zvolenásekce = zvolenáSekceOd + offset
        LoadItems()
        LoadAllIkons()

        Try
            imgSlide.Images.Clear()
            ' The section button's own image becomes the only slider picture, passed to ResizeLogo
            ' at 424 by 260 with a white fill; an exception here is ignored.
            imgSlide.Images.Add(ResizeLogo(button.Values.Image, New Size(424, 260), Color.White))
            Me.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Top list: the item view reset as for a section, then the ten names that createTop10
    ''' wrote to TopScore ts0 to ts9.
    ''' </summary>
    Sub loadtop()
        ' LoadItems runs first so the header, chosen item, score and start buttons are reset; the
        ' button texts it reads for the current section are then overwritten.
        LoadItems()
        Dim buttons As KryptonCheckButton() = {btnP1, btnP2, btnP3, btnP4, btnP5, btnP6, btnP7, btnP8, btnP9, btnP10}
        ' Entry ts0 goes to btnP1 and ts9 to btnP10. A missing entry leaves the button empty, so
        ' it gets no icon and clicks on it do nothing.
        For i As Integer = 0 To 9
            buttons(i).Text = ini7.ReadString("TopScore", "ts" & i, "")
        Next
        ' Icons are loaded only after the texts are replaced, since LoadAllIkons looks each one up
        ' by the button text.
        LoadAllIkons()
    End Sub

    ''' <summary>
    ''' All ten item buttons share this handler. An empty button chooses nothing.
    ''' </summary>
    Private Sub btnP10_Click(sender As Object, e As EventArgs) Handles btnP10.Click, btnP9.Click, btnP8.Click, btnP7.Click, btnP6.Click, btnP5.Click, btnP4.Click, btnP3.Click, btnP2.Click, btnP1.Click
        ' sender is late bound here, so Text is read from whichever item button raised the event;
        ' that text is the ini7 section name LoadDetails reads from.
        If sender.Text = "" Then Exit Sub
        zvolenápoložka = sender.Text
        LoadDetails()
    End Sub

    ''' <summary>
    ''' Shows the chosen item: name, label, description, score, play time, a missing target, its icon
    ''' in the slider (timSlideNext then adds Image1 and Image2), and enables the start buttons.
    ''' Nothing happens when no item is chosen.
    ''' </summary>
    Sub LoadDetails()
        If zvolenápoložka = "" Then Exit Sub
        ' Path always goes through getShortcutPath here, unlike LoadAllIkons, which does so only
        ' for .lnk paths.
        Dim cíl As String = getShortcutPath(ini7.ReadString(zvolenápoložka, "Path", ""))
        Dim čas As Integer = ini7.ReadInteger(zvolenápoložka, "TimePlay", 0)
        lblNázev.Text = zvolenápoložka
        lblNázev.Values.Description = ini7.ReadString(zvolenápoložka, "Label", "")
        txDescription.Text = ini7.ReadString(zvolenápoložka, "Description", "")
        pbScore.Text = ini7.ReadInteger(zvolenápoložka, "Score", 0)
        ' TimePlay is split by integer division into whole minutes and a two-digit remainder: 125
        ' gives 2:05, and a missing key gives 0:00.
        lblTimePlay.Text = čas \ 60 & ":" & Format(čas Mod 60, "00")
        lblCílNeexistuje.Visible = Not My.Computer.FileSystem.FileExists(cíl)
        message = "nezobrazeno"
        ' The slider is emptied before the icon is added, so a failed icon leaves it empty until
        ' timSlideNext adds Image1 and Image2.
        imgSlide.Images.Clear()
        Try
            ' The target's icon is taken at 48 by 48 and then scaled by ResizeLogo to the 424 by
            ' 260 slider size.
            imgSlide.Images.Add(ResizeLogo(iconimage(cíl, 48, 48), New Size(424, 260), Color.White))
        Catch ex As Exception
        End Try
        ' The timer fires once per call, as its Tick handler disables it first; it reads the item
        ' back from the lblNázev.Text set above.
        timSlideNext.Enabled = True
        btnStart.Enabled = True
        btnMinStart.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets the view to the header text and an unchosen item, then fills the ten item buttons
    ''' from keys Item1 to Item10 of the section ItemsSection followed by zvolenásekce. A missing
    ''' key gives a button empty text. Button images are cleared here so that LoadAllIkons sets them
    ''' afresh.
    ''' </summary>
    Public Sub LoadItems()
        lblNázev.Text = "Gold! EasyStart 8"
        lblNázev.Values.Description = "Spouštějte jednoduše :-)"
        ' Clearing zvolenápoložka makes LoadDetails do nothing until a non-empty item button is
        ' clicked.
        zvolenápoložka = ""
        tbNázev.Text = ""
        lbEditorÚprava.Enabled = True
        message = "nezobrazeno"
        panZpráva.Visible = False
        btnP0.Checked = True
        btnP1.Values.Image = Nothing
        btnP2.Values.Image = Nothing
        btnP3.Values.Image = Nothing
        btnP4.Values.Image = Nothing
        btnP5.Values.Image = Nothing
        btnP6.Values.Image = Nothing
        btnP7.Values.Image = Nothing
        btnP8.Values.Image = Nothing
        btnP9.Values.Image = Nothing
        btnP10.Values.Image = Nothing
        btnP1.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item1", "")
        btnP2.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item2", "")
        btnP3.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item3", "")
        btnP4.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item4", "")
        btnP5.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item5", "")
        btnP6.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item6", "")
        btnP7.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item7", "")
        btnP8.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item8", "")
        btnP9.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item9", "")
        btnP10.Text = ini7.ReadString("ItemsSection" & zvolenásekce, "Item10", "")
        ' The default 0 is converted to the string "0". The global Score becomes both the maximum
        ' and the shown value of pbScore, so an item's own Score, set later by LoadDetails, is
        ' shown against it.
        Dim sharedScore As String = ini7.ReadString("Global", "Score", 0)
        pbScore.Properties.Maximum = sharedScore
        pbScore.Text = sharedScore
        lblTimePlay.Text = "0:00"
        txDescription.Text = ""
        lblCílNeexistuje.Visible = False
        ' The start buttons stay disabled until LoadDetails shows an item.
        btnStart.Enabled = False
        btnMinStart.Enabled = False
    End Sub

    ''' <summary>
    ''' Selects the first range, sections 1 to 10. It has no activation check and is the fallback
    ''' target of btnNextSekce2.
    ''' </summary>
    Private Sub btnNextSekce1_Click(sender As Object, e As EventArgs) Handles btnNextSekce1.Click
        zvolenáSekceOd = 1
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
        ' ReloadSectionItems re-runs the checked section button so that its offset is applied to
        ' the new range.
        ReloadSectionItems()
        LoadImagesForSections()
    End Sub

    ''' <summary>
    ''' Selects the range starting at 11. While aktivováno is 0, it instead checks and runs
    ''' btnNextSekce1, so the range stays at 1, and shows the not-activated status.
    ''' </summary>
    Private Sub btnNextSekce2_Click(sender As Object, e As EventArgs) Handles btnNextSekce2.Click
        If aktivováno = 0 Then
            Me.btnNextSekce1.Checked = True
            btnNextSekce1_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
            Return
        End If

        zvolenáSekceOd = 11
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
        ReloadSectionItems()
        LoadImagesForSections()
    End Sub

    ''' <summary>
    ''' Selects the range starting at 21, which covers sections 21 to 30; unlike btnNextSekce2, it
    ''' has no activation check.
    ''' </summary>
    Private Sub btnNextSekce3_Click(sender As Object, e As EventArgs) Handles btnNextSekce3.Click
        zvolenáSekceOd = 21
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
        ReloadSectionItems()
        LoadImagesForSections()
    End Sub

    ''' <summary>
    ''' Re-runs the handler of the first checked button from btnS1 to btnS10, and buttons 9 and 10
    ''' pass through their activation gate again. btnSTop is not among them, so when none of these
    ''' is checked the item list is left as it is.
    ''' </summary>
    Sub ReloadSectionItems()

        If btnS1.Checked Then
            btnS1_Click(Nothing, Nothing)
        ElseIf btnS2.Checked Then
            btnS2_Click(Nothing, Nothing)
        ElseIf btnS3.Checked Then
            btnS3_Click(Nothing, Nothing)
        ElseIf btnS4.Checked Then
            btnS4_Click(Nothing, Nothing)
        ElseIf btnS5.Checked Then
            btnS5_Click(Nothing, Nothing)
        ElseIf btnS6.Checked Then
            btnS6_Click(Nothing, Nothing)
        ElseIf btnS7.Checked Then
            btnS7_Click(Nothing, Nothing)
        ElseIf btnS8.Checked Then
            btnS8_Click(Nothing, Nothing)
        ElseIf btnS9.Checked Then
            btnS9_Click(Nothing, Nothing)
        ElseIf btnS10.Checked Then
            btnS10_Click(Nothing, Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Shows the Top list and puts the Top button's own image in the slider; zvolenásekce is not
    ''' changed, so LoadItems inside loadtop still reads the last section first.
    ''' </summary>
    Private Sub btnSTop_Click(sender As Object, e As EventArgs) Handles btnSTop.Click
        loadtop()

        Try
            imgSlide.Images.Clear()
            imgSlide.Images.Add(ResizeLogo(btnSTop.Values.Image, New Size(424, 260), Color.White))
            Me.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub timSlideNext_Tick(sender As Object, e As EventArgs) Handles timSlideNext.Tick
        ' Disabling the timer first means each LoadDetails call adds the extra images only once.
        timSlideNext.Enabled = False

        Try
            ' The item is read back from lblNázev.Text, which LoadDetails set to the chosen item
            ' name. With no Image1 key, the default "-" makes Image.FromFile throw, and the catch
            ' skips that image.
            Dim sharedPathApp As String = getShortcutPath(ini7.ReadString(lblNázev.Text, "Path", ""))
            imgSlide.Images.Add(Image.FromFile(ini7.ReadString(lblNázev.Text, "Image1", "-")))
        Catch ex As Exception
        End Try

        ' Image2 has its own Try so that a failure on Image1 does not stop it.
        Try
            Dim sharedPathApp As String = getShortcutPath(ini7.ReadString(lblNázev.Text, "Path", ""))
            imgSlide.Images.Add(Image.FromFile(ini7.ReadString(lblNázev.Text, "Image2", "-")))
        Catch ex As Exception
        End Try
        ' The slider advances from the icon to the next image only when setGraphicsEffects is
        ' True; otherwise the images are added without a SlideNext call.
        If setGraphicsEffects = True Then
            imgSlide.SlideNext()
        End If
    End Sub

    ''' <summary>
    ''' Gives each of the ten item buttons a 21 by 21 icon from the Path of the entry named by its
    ''' text, with the same block for every button. An empty text clears the image. An exception
    ''' puts the Pol_NoIkon resource on that one button, and the remaining buttons still load.
    ''' </summary>
    Private Sub LoadAllIkons()
        Dim localPath As String

        Try
            If btnP1.Text = "" Then
                btnP1.Values.Image = Nothing
            Else
                ' The "****" default keeps a missing Path at four characters so the extension
                ' check can run; it does not end in .lnk, so the empty Path is passed to
                ' iconimage.
                localPath = ini7.ReadString(btnP1.Text, "Path", "****")
                ' A path ending in ".lnk", in any case, is resolved through getShortcutPath first.
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP1.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP1.Text, "Path", "")), 21, 21)
                Else
                    btnP1.Values.Image = iconimage(ini7.ReadString(btnP1.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            ' The catch covers Substring as well as iconimage. A Path shorter than four
            ' characters, such as "ab", makes Substring throw, and the button gets Pol_NoIkon.
            btnP1.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP2.Text = "" Then
                btnP2.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP2.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP2.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP2.Text, "Path", "")), 21, 21)
                Else
                    btnP2.Values.Image = iconimage(ini7.ReadString(btnP2.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP2.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP3.Text = "" Then
                btnP3.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP3.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP3.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP3.Text, "Path", "")), 21, 21)
                Else
                    btnP3.Values.Image = iconimage(ini7.ReadString(btnP3.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP3.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP4.Text = "" Then
                btnP4.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP4.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP4.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP4.Text, "Path", "")), 21, 21)
                Else
                    btnP4.Values.Image = iconimage(ini7.ReadString(btnP4.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP4.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP5.Text = "" Then
                btnP5.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP5.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP5.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP5.Text, "Path", "")), 21, 21)
                Else
                    btnP5.Values.Image = iconimage(ini7.ReadString(btnP5.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP5.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP6.Text = "" Then
                btnP6.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP6.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP6.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP6.Text, "Path", "")), 21, 21)
                Else
                    btnP6.Values.Image = iconimage(ini7.ReadString(btnP6.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP6.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP7.Text = "" Then
                btnP7.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP7.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP7.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP7.Text, "Path", "")), 21, 21)
                Else
                    btnP7.Values.Image = iconimage(ini7.ReadString(btnP7.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP7.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP8.Text = "" Then
                btnP8.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP8.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP8.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP8.Text, "Path", "")), 21, 21)
                Else
                    btnP8.Values.Image = iconimage(ini7.ReadString(btnP8.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP8.Values.Image = My.Resources.Pol_NoIkon
        End Try

        Try
            If btnP9.Text = "" Then
                btnP9.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP9.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP9.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP9.Text, "Path", "")), 21, 21)
                Else
                    btnP9.Values.Image = iconimage(ini7.ReadString(btnP9.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP9.Values.Image = My.Resources.Pol_NoIkon
        End Try

        ' btnP10 is the last of the ten blocks and follows the same rules as btnP1, including the
        ' Pol_NoIkon fallback.
        Try
            If btnP10.Text = "" Then
                btnP10.Values.Image = Nothing
            Else
                localPath = ini7.ReadString(btnP10.Text, "Path", "****")
                If localPath.Substring(localPath.Length - 4, 4).ToLower() = ".lnk" Then
                    btnP10.Values.Image = iconimage(getShortcutPath(ini7.ReadString(btnP10.Text, "Path", "")), 21, 21)
                Else
                    btnP10.Values.Image = iconimage(ini7.ReadString(btnP10.Text, "Path", ""), 21, 21)
                End If
            End If
        Catch ex As Exception
            btnP10.Values.Image = My.Resources.Pol_NoIkon
        End Try

    End Sub


End Class
