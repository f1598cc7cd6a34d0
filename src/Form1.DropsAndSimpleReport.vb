Imports Gold_EasyStart.workIni
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Drawing.Image
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub KryptonLinkLabel5_LinkClicked(sender As Object, e As System.EventArgs) Handles KryptonLinkLabel5.LinkClicked
        KryptonMessageBox.Show("Změna názvu načte údaje bez ohledu na neuložená data ", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub tbObrázek1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbObrázek1.DragDrop
        Dim aIPicture As Array
        aIPicture = e.Data.GetData(DataFormats.FileDrop)
        tbObrázek1.Text = aIPicture.GetValue(0)
    End Sub

    Private Sub tbObrázek1_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbObrázek1.DragOver
        e.Effect = DragDropEffects.Copy

    End Sub

    Private Sub tbObrázek2_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbObrázek2.DragDrop
        Dim aIPicture As Array
        aIPicture = e.Data.GetData(DataFormats.FileDrop)
        tbObrázek2.Text = aIPicture.GetValue(0)
    End Sub

    Private Sub tbObrázek2_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbObrázek2.DragOver
        If aktivováno = 0 Then NeaktivovánoZobrazitStav() : Exit Sub

        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub tbCíl_TextChanged(sender As Object, e As System.EventArgs) Handles tbCíl.TextChanged
        tbCíl.Text = tbCíl.Text.Replace(Chr(34), "")
        If My.Computer.FileSystem.FileExists(getShortcutPath(tbCíl.Text)) = False Then
            If gspExist = "nolnk" Then
                lblCilNeexistuje.Visible = False
            Else
                lblCilNeexistuje.Visible = True
            End If
        Else
            lblCilNeexistuje.Visible = False
        End If
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnEditUlož.Enabled = True
            btnZrusitZmeny.Enabled = True
        End If
    End Sub

    Private Sub tbCíl_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbCíl.DragDrop
        Dim aIPicture As Array
        aIPicture = e.Data.GetData(DataFormats.FileDrop)
        tbCíl.Text = aIPicture.GetValue(0)
    End Sub

    Private Sub tbCíl_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbCíl.DragOver
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub tbMyPicture_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbMyPicture.DragDrop
        If aktivováno = 0 Then tbMyPicture.Text = "" : NeaktivovánoZobrazitStav() : Exit Sub

        Dim aIPicture As Array
        aIPicture = e.Data.GetData(DataFormats.FileDrop)
        Try
            pbMyImage.Image = Image.FromFile(aIPicture.GetValue(0))
        Catch ex As Exception
            KryptonMessageBox.Show("Cílový soubor nelze použít: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        DropImage()

    End Sub

    Public Sub DropImage()
        Dim picName As Integer
        Dim originImage As Image
        Dim newImage As Bitmap
        originImage = pbMyImage.Image
        Dim ratio As Single '# will be justify with newHeight Compares to originHeight

        ratio = pbMyImage.Image.Width / pbMyImage.Image.Height

        newImage = New Bitmap(originImage, 55, 55 / ratio)

        If newImage.Height > 60 Then
            ratio = pbMyImage.Image.Height / pbMyImage.Image.Width

            newImage = New Bitmap(originImage, 60 / ratio, 60)
        End If


        pbMyImage.Image = newImage

        If rbTransWhite.Checked = True Then
            newImage.MakeTransparent(Color.White)
        ElseIf rbTransBlack.Checked = True Then
            newImage.MakeTransparent(Color.Black)
        End If
        btnNováIkona.Values.Image = newImage

        For picName = 100 To 799
            If My.Computer.FileSystem.FileExists(apppath & "logoSec\gesLogo" & picName & ".png") = False Then
                tbMyPicture.Text = picName
                Exit For
            End If
        Next

        If KryptonMessageBox.Show("Chcete obrázek z náhledu uložit?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Try
                newImage.Save(apppath & "logoSec/gesLogo" & picName & ".png", Imaging.ImageFormat.Png)
                KryptonMessageBox.Show("Ikona přidána pod číslem " & picName, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                KryptonListBox2.Items.Add(picName)
                KryptonListBox2.Sorted = True
            Catch ex As Exception
                KryptonMessageBox.Show("Chyba při ukládání: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        End If

    End Sub

    Private Sub tbMyPicture_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles tbMyPicture.DragOver
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub KryptonLinkLabel3_LinkClicked(sender As Object, e As System.EventArgs) Handles KryptonLinkLabel3.LinkClicked
        KryptonMessageBox.Show("Do tohoto pole přetáhněte požadovaný obrázek", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub rbTransWhite_CheckedChanged(sender As Object, e As EventArgs) Handles rbTransWhite.CheckedChanged
        Try
            If rbTransWhite.Checked = True Then
                DropImage()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbTransBlack_CheckedChanged(sender As Object, e As EventArgs) Handles rbTransBlack.CheckedChanged
        Try
            If rbTransBlack.Checked = True Then
                DropImage()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbTransNot_CheckedChanged(sender As Object, e As EventArgs) Handles rbTransNot.CheckedChanged
        Try
            If XtraTabControl1.SelectedTabPageIndex = 2 Then

                If rbTransNot.Checked = True Then
                    DropImage()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton21_Click(sender As Object, e As System.EventArgs) Handles KryptonButton21.Click
        If KryptonListBox2.SelectedItem > 99 Then
            ini.Write("DelSectionIcons", "no" & delsection, KryptonListBox2.SelectedItem)
            delsection = delsection + 1
            btnIkonaRestart.Visible = True
            KryptonMessageBox.Show("Požadavek na smazání ikony byl uložen." & vbNewLine & "Akci dokončíte restartem programu.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            KryptonMessageBox.Show("Nejprve vyberte ikonu ze seznamu", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub KryptonButton22_Click(sender As Object, e As System.EventArgs) Handles KryptonButton22.Click
        If KryptonListBox3.SelectedItem <> "" And KryptonListBox2.SelectedItem > 99 Then
            Try
                For i As Integer = 0 To 25
                    ini7.Write("SectionImages", "si" & KryptonListBox3.SelectedItem + i, KryptonListBox2.SelectedItem + i)
                Next
            Catch ex As Exception
            End Try

            KryptonListBox3_SelectedIndexChanged(Nothing, Nothing)
            KryptonMessageBox.Show("Obrázek přiřazen k sekci", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            KryptonMessageBox.Show("Nevybrali jste sekci nebo obrázek", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub btnIkonaRestart_Click(sender As Object, e As System.EventArgs) Handles btnIkonaRestart.Click
        Application.Restart()
    End Sub

    Private Sub ButtonSpecAny4_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny4.Click
        System.Diagnostics.Process.Start(WebBrowser2.Url.ToString)
    End Sub

    Private Sub KryptonButton23_Click(sender As Object, e As System.EventArgs) Handles KryptonButton23.Click
        XtraTabControl1.SelectedTabPageIndex = 3
        tbSearchitem.Text = tbNázev.Text
        KryptonButton14_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonLinkLabel6_LinkClicked(sender As Object, e As System.EventArgs) Handles KryptonLinkLabel6.LinkClicked
        KryptonMessageBox.Show("Do tohoto pole přetáhněte požadovaný cíl", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub KryptonLinkLabel7_LinkClicked(sender As Object, e As System.EventArgs) Handles KryptonLinkLabel7.LinkClicked
        KryptonMessageBox.Show("Do tohoto pole přetáhněte požadovaný obrázek", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonLinkLabel8_LinkClicked(sender As Object, e As System.EventArgs) Handles KryptonLinkLabel8.LinkClicked
        KryptonMessageBox.Show("Do tohoto pole přetáhněte požadovaný obrázek", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonButton24_Click(sender As Object, e As System.EventArgs) Handles KryptonButton24.Click
        XtraTabControl1.SelectedTabPageIndex = 3
        tbSearchitem.Text = tbNázev.Text
        KryptonButton14_Click(Nothing, Nothing)
    End Sub

    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Try

            Dim webb As New WebBrowser()
            webb.Navigate("http://apps.example/appRun/GES 95.html")

        Catch ex As Exception

        End Try

    End Sub

    Public Sub NeaktivovánoZobrazitStav()
        If aktivováno = 0 Then
            vyvoláníNeaktivace = True

            panStavProgramu.Visible = False

            SlideAktualizace.Images.Clear()
            SlideAktivace.Images.Clear()


            SlideAktualizace.Images.Add(My.Resources.Gen_load_2)
            SlideAktivace.Images.Add(My.Resources.Gen_load_2)
            If Aktualizovat = 1 Then
                SlideAktualizace.Images.Add(My.Resources.Gen_ko_2)
            ElseIf Aktualizovat = 0 Then
                SlideAktualizace.Images.Add(My.Resources.Gen_ok_2)
            End If
            SlideAktivace.Images.Add(My.Resources.Gen_ko_2)

            timNeaktivováno.Enabled = True
            Me.Refresh()
            panStavProgramu.Visible = True
            vyvoláníNeaktivace = False

            KryptonMessageBox.Show("Tuto akci lze použít pouze u aktivované verze." & vbNewLine & "Zvolte ""Vyřešit objevené problémy"" a aktivujte zdarma tento program.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If
    End Sub

    Private Sub timNeaktivováno_Tick(sender As Object, e As System.EventArgs) Handles timNeaktivováno.Tick
        timNeaktivováno.Enabled = False
        SlideAktualizace.SlideNext()
        SlideAktivace.SlideNext()
    End Sub

    Private Sub numUmístění_ValueChanged(sender As Object, e As System.EventArgs) Handles numUmístění.ValueChanged
        lblJumo01.Text = "1."
        lblJumo02.Text = "2."
        lblJumo03.Text = "3."
        lblJumo04.Text = "4."
        lblJumo05.Text = "5."
        lblJumo06.Text = "6."
        lblJumo07.Text = "7."
        lblJumo08.Text = "8."
        lblJumo09.Text = "9."
        lblJumo010.Text = "10."

        lblJumo01.Values.Image = Nothing
        lblJumo02.Values.Image = Nothing
        lblJumo03.Values.Image = Nothing
        lblJumo04.Values.Image = Nothing
        lblJumo05.Values.Image = Nothing
        lblJumo06.Values.Image = Nothing
        lblJumo07.Values.Image = Nothing
        lblJumo08.Values.Image = Nothing
        lblJumo09.Values.Image = Nothing
        lblJumo010.Values.Image = Nothing


        Select Case numUmístění.Value
            Case 1
                lblJumo01.Values.Image = My.Resources.JumpImg_20_

                lblJumo01.Text = ""
            Case 2
                lblJumo02.Values.Image = My.Resources.JumpImg_20_

                lblJumo02.Text = ""
            Case 3
                lblJumo03.Values.Image = My.Resources.JumpImg_20_

                lblJumo03.Text = ""
            Case 4
                lblJumo04.Values.Image = My.Resources.JumpImg_20_

                lblJumo04.Text = ""
            Case 5
                lblJumo05.Values.Image = My.Resources.JumpImg_20_

                lblJumo05.Text = ""
            Case 6
                lblJumo06.Values.Image = My.Resources.JumpImg_20_

                lblJumo06.Text = ""
            Case 7
                lblJumo07.Values.Image = My.Resources.JumpImg_20_

                lblJumo07.Text = ""
            Case 8
                lblJumo08.Values.Image = My.Resources.JumpImg_20_

                lblJumo08.Text = ""
            Case 9
                lblJumo09.Values.Image = My.Resources.JumpImg_20_

                lblJumo09.Text = ""
            Case 10
                lblJumo010.Values.Image = My.Resources.JumpImg_20_
                lblJumo010.Text = ""
        End Select

    End Sub

    Private Sub panZpráva_Panel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles panZpráva.Paint

    End Sub

    Private Sub KryptonButton25_Click(sender As Object, e As System.EventArgs) Handles KryptonButton25.Click
        Dim postup As Integer
        lbStat.Items.Clear()
        TextBox3.Text = ""
        tbwebtemp.Text = ""
        timStatistiky.Enabled = False
        wbStats.Visible = False

        Dim totalDay As Integer = 0

        If tbStatEnd.Value.Date = tbStatStart.Value.Date Then totalDay = 1 Else totalDay = 2
        totalDay = totalDay + (tbStatEnd.Value - tbStatStart.Value).Days

        postup = postup + 1
        pbGenerování.Text = postup.ToString
        Me.Refresh()


        If totalDay < 1 Then
            KryptonMessageBox.Show("Pro zvolená data nelze sestavit graf", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            KryptonButton27.Visible = True
            Exit Sub
        End If

        Dim denniCasUME(totalDay) As Integer

        For i As Integer = 1 To 9999

            Dim TestD As Date = iniStat.ReadString("StatNo_" & i.ToString, "StartD", "1.1.1900")

            If tbStatStart.Value.Date <= TestD.Date And TestD.Date <= tbStatEnd.Value.Date Then
                lbStat.Items.Add("StatNo_" & i.ToString)
                Me.Refresh()
            End If

            If i = 500 Or i = 1000 Or i = 1500 Or i = 2000 Or i = 2500 Or i = 3000 Or i = 3500 Or i = 4000 Or i = 4500 Or i = 5000 Or i = 5500 Or i = 6000 Or i = 6500 Or i = 7000 Or i = 7500 Or i = 8000 Or i = 8500 Or i = 9000 Or i = 9500 Or i = 9999 Then

                postup = postup + 1
                pbGenerování.Text = postup.ToString
                Me.Refresh()
            End If
        Next

        Dim dayUME As Date
        For i As Integer = 0 To lbStat.Items.Count - 1
            dayUME = iniStat.ReadString(lbStat.Items(i), "StartD", "1.1.1900")

            If dayUME = tbStatStart.Value.Date Then
                denniCasUME(0) = denniCasUME(0) + iniStat.ReadInteger(lbStat.Items(i), "GamePlay", 0)
            Else
                totalDay = (dayUME - tbStatStart.Value).Days + 1
                denniCasUME(totalDay) = denniCasUME(totalDay) + iniStat.ReadInteger(lbStat.Items(i), "GamePlay", 0)
            End If

        Next

        Dim StatUmistem As Date = tbStatStart.Value.AddMonths(-1)

        For i As Integer = 0 To UBound(denniCasUME)
            If i = UBound(denniCasUME) Then
                TextBox3.Text = TextBox3.Text & vbNewLine & "[new Date(" & StatUmistem.AddDays(i).Year & ", " & StatUmistem.AddDays(i).Month & ", " & StatUmistem.AddDays(i).Day & ")," & denniCasUME(i) & ", null, null," & denniCasUME(i) & ", null, null]"
            Else
                TextBox3.Text = TextBox3.Text & vbNewLine & "[new Date(" & StatUmistem.AddDays(i).Year & ", " & StatUmistem.AddDays(i).Month & ", " & StatUmistem.AddDays(i).Day & ")," & denniCasUME(i) & ", null, null," & denniCasUME(i) & ", null, null],"
            End If

            postup = postup + Int(70 / UBound(denniCasUME))
            If pbGenerování.Text < postup Then
                pbGenerování.Text = postup.ToString
                Me.Refresh()
            End If
        Next

        postup = 95
        pbGenerování.Text = postup.ToString
        Me.Refresh()

        tbwebtemp.Text = tbFinA1.Text & vbNewLine & TextBox3.Text & vbNewLine & tbFinA2.Text
        Me.Refresh()
        My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\WebStats.html", tbwebtemp.Text, False, System.Text.Encoding.UTF8)
        Me.Refresh()

        timStatistiky.Enabled = True
        wbStats.Navigate(My.Application.Info.DirectoryPath & "\WebStats.html")

        postup = 97
        pbGenerování.Text = postup.ToString
        Me.Refresh()

    End Sub

    Private Sub timStatistiky_Tick(sender As Object, e As EventArgs) Handles timStatistiky.Tick
        pbGenerování.Text = "100"
        Me.Refresh()
        timStatistiky.Enabled = False
        wbStats.Refresh()
        wbStats.Visible = True
        panStat.Visible = False
        pbGenerování.Text = 0
        KryptonButton27.Visible = True
    End Sub

    Private Sub KryptonButton26_Click(sender As Object, e As EventArgs)
        wbStats.Refresh()
    End Sub
End Class
