Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Aktivace----------------

    Private Sub timOProgramu_Tick(sender As Object, e As EventArgs) Handles timOProgramu.Tick
        If timOProgramu_ID_mess = 1 Then ' Aktivace 1
            timOProgramu.Enabled = False
            Try
                lblOnlineAktivace.Text = "Stahování klíče"
                Me.Refresh()
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp.txt") = True Then
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                End If
                My.Computer.Network.DownloadFile("http://software.example/aktivace/19955.txt", My.Application.Info.DirectoryPath & "\temp", Nothing, Nothing, False, 99999, True)
                Try
                    nwebbrowser.Url = New Uri(actPointPage)
                Catch ex As Exception

                End Try
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp") = True Then
                    My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\temp", "temp.txt")
                End If
                Dim box As RichTextBox
                box = New RichTextBox
                box.LoadFile(My.Application.Info.DirectoryPath & "\temp.txt", RichTextBoxStreamType.PlainText)
                If box.Lines(0).Length > 20 Then
                    KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbNewLine & "Zkuste to prosím později nebo využijte offline aktivaci", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ini.Write("Activate", "Key", box.Lines(0))
                End If
                aktivováno = 1
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                Catch ex As Exception
                End Try
                lblOnlineAktivace.Text = "Ověřování klíče"
                Me.Refresh()
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                Catch ex2 As Exception
                End Try

                KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbNewLine & "Zkuste to prosím později nebo využijte offline aktivaci", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                btnAktOnline.Visible = True
            End Try
            timOProgramu.Enabled = True
            timOProgramu.Interval = 1000
            timOProgramu_ID_mess = 2
        ElseIf timOProgramu_ID_mess = 2 Then ' Aktivace 2
            timOProgramu.Interval = 1000
            KontrolaAktivace()
            FinKontrolaAktivace()
            timOProgramu_ID_mess = 20
        ElseIf timOProgramu_ID_mess = 20 Then ' Aktivace 3
            Me.Cursor = Cursors.Default
            timOProgramu.Enabled = False
            timOProgramu.Interval = 2000
            SlideAktiv_img.SlideNext()
            btnAktOnline.Visible = True
        ElseIf timOProgramu_ID_mess = 3 Then
            timOProgramu.Enabled = False
            If aktivováno = -1 Then
                SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
            Else
                btnUložitKlíč.Enabled = True
                btnAktOnline.Enabled = True
                SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
            End If
            SlideAktiv_img.SlideNext()
        End If
    End Sub

    Private Sub btnAktOnline_Click(sender As Object, e As EventArgs) Handles btnAktOnline.Click
        btnAktOnline.Visible = False
        lblOnlineAktivace.Text = "Příprava"
        Me.Refresh()
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Me.Cursor = Cursors.WaitCursor
        timOProgramu_ID_mess = 1
        timOProgramu.Enabled = True
    End Sub

    Private Sub KryptonButton6_Click(sender As Object, e As EventArgs) Handles KryptonButton6.Click
        'Zakoupení aktivace
        Try
            Diagnostics.Process.Start("http://shop.example/")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku ""http://shop.example/"" : " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnUložitKlíč_Click(sender As Object, e As EventArgs) Handles btnUložitKlíč.Click
        'Kontrola aktivace - klíč

        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Me.Refresh()

        btnUložitKlíč.Enabled = False
        btnAktOnline.Enabled = False

        Dim exportCO As String
        Dim exportUŽ As String

        Dim KeUlozeni As Boolean

        Dim testik As Integer

        Dim textnaac As String

        Try


            KeUlozeni = True

            textnaac = ""

            exportCO = ""

            tbActOverMail.Text = tbActOverMail.Text.ToUpper
            testik = 0

            Do Until testik > 7
                If tbActOverMail.Text.Substring(testik, 1) = "A" Or tbActOverMail.Text.Substring(testik, 1) = "Z" Then
                    textnaac = textnaac & 0
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "B" Or tbActOverMail.Text.Substring(testik, 1) = "O" Then
                    textnaac = textnaac & 7
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "C" Or tbActOverMail.Text.Substring(testik, 1) = "N" Then
                    textnaac = textnaac & 6
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "D" Or tbActOverMail.Text.Substring(testik, 1) = "P" Then
                    textnaac = textnaac & 8
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "E" Or tbActOverMail.Text.Substring(testik, 1) = "Q" Then
                    textnaac = textnaac & 1
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "F" Or tbActOverMail.Text.Substring(testik, 1) = "R" Then
                    textnaac = textnaac & 4
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "G" Or tbActOverMail.Text.Substring(testik, 1) = "S" Then
                    textnaac = textnaac & 1
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "H" Or tbActOverMail.Text.Substring(testik, 1) = "T" Then
                    textnaac = textnaac & 2
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "I" Or tbActOverMail.Text.Substring(testik, 1) = "U" Then
                    textnaac = textnaac & 3
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "J" Or tbActOverMail.Text.Substring(testik, 1) = "V" Then
                    textnaac = textnaac & 5
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "K" Or tbActOverMail.Text.Substring(testik, 1) = "W" Then
                    textnaac = textnaac & 7
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "L" Or tbActOverMail.Text.Substring(testik, 1) = "X" Then
                    textnaac = textnaac & 9
                ElseIf tbActOverMail.Text.Substring(testik, 1) = "M" Or tbActOverMail.Text.Substring(testik, 1) = "Y" Then
                    textnaac = textnaac & 5
                Else
                    textnaac = textnaac & 4
                End If
                testik += 1
            Loop

            exportCO = tbActOverKlic.Text.Replace("-", "")

            exportCO = Int(exportCO.Remove(0, 2)) / Int(exportCO.Substring(0, 2))

            If exportCO.Length = 11 Then
                exportCO = "0" & exportCO
            ElseIf exportCO.Length = 10 Then
                exportCO = "00" & exportCO
            ElseIf exportCO.Length = 9 Then
                exportCO = "000" & exportCO
            End If

            exportUŽ = exportCO

            exportCO = exportCO.Remove(8, 4)

            If exportCO = textnaac Then

                If oznaceniprogramu = exportUŽ.Substring(8, 4) Or exportUŽ.Substring(8, 4) = "9999" Then

                Else
                    KryptonMessageBox.Show("Klíč není určen pro tento program nebo verzi", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    timOProgramu_ID_mess = 3
                    timOProgramu.Enabled = True
                    Return
                End If

                If ini.ReadString("Activate", "Key", "") = tbActOverKlic.Text Then
                    KryptonMessageBox.Show("Tento klíč je již vložen", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    timOProgramu_ID_mess = 3
                    timOProgramu.Enabled = True
                    Return

                End If

                KeUlozeni = True

                ini.Write("Activate", "Key", tbActOverKlic.Text)

                aktivováno = -1

            Else

                KeUlozeni = False

                KryptonMessageBox.Show("Chybný aktivační klíč", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If

        Catch ex As Exception
            KryptonMessageBox.Show("Chyba ve vstupních datech. Zadejte je prosím znovu.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        timOProgramu_ID_mess = 3
        timOProgramu.Enabled = True


    End Sub

    Private Sub btnAktualizovat_Click(sender As Object, e As EventArgs) Handles btnAktualizovat.Click
        Try
            Dim browser As Windows.Forms.WebBrowser = New WebBrowser()

            browser.Url = New Uri("http://software.example/download/ges.exe")
        Catch ex As Exception
            KryptonMessageBox.Show("Chyba: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        Try
            Diagnostics.Process.Start("http://software.example/Kontakt.html")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tbPrůhlednost_ValueChanged(sender As Object, e As EventArgs) Handles tbPrůhlednost.ValueChanged
        If Not aktivováno = -1 Then
            Me.Opacity = tbPrůhlednost.Value / 100
            ini.Write("General", "Opac", tbPrůhlednost.Value)
        End If
    End Sub

    Private Sub chbOnTop_CheckedChanged(sender As Object, e As EventArgs) Handles chbOnTop.CheckedChanged
        Me.TopMost = chbOnTop.Checked
        ini.Write("General", "OnTop", chbOnTop.Checked)
    End Sub

    Private Sub chbOnTask_CheckedChanged(sender As Object, e As EventArgs) Handles chbOnTask.CheckedChanged
        Me.ShowInTaskbar = chbOnTask.Checked
        ini.Write("General", "OnTask", chbOnTask.Checked)
    End Sub

    Private Sub chbGrEff_CheckedChanged(sender As Object, e As EventArgs) Handles chbGrEff.CheckedChanged
        setGraphicsEffects = chbGrEff.Checked
        ini.Write("General", "GrEff", chbGrEff.Checked)
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing 'Uložení pozice a velikosti okna
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then
            Exit Sub
        End If
        If (Me.WindowState = FormWindowState.Maximized) Then
            Exit Sub
        ElseIf (Me.WindowState = FormWindowState.Minimized) Then
            Exit Sub
        ElseIf (Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2) Then
            Exit Sub
        Else
            ini.Write("General", "LocX", Me.Location.X)
            ini.Write("General", "LocY", Me.Location.Y)
            ini.Write("General", "SizX", Me.Size.Width)
            ini.Write("General", "SizY", Me.Size.Height)
        End If
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        KryptonMessageBox.Show("V případě problémů s výkonem doporučeno vypnout." & vbNewLine & "Tato změna se projeví při příštím startu programu.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
