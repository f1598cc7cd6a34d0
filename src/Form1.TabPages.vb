' Handles switching tabs in the main tab control. Each switch disables the timer, shows a wait
' cursor and hides every Krypton group panel. It then fills only the selected page from the ini
' data, the disk or a background worker, and shows that page's own groups again. Pages 0, 1, 2, 4,
' 5, 6 and 7 each have a branch, and any other index only resets the cursor.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Taskbar

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub XtraTabControl1_SelectedPageChanged(sender As System.Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged

        timOProgramu.Enabled = False

        Me.Cursor = Cursors.WaitCursor
        ' Repaints right away so the wait cursor shows before the slower loading below blocks the
        ' UI thread.
        Me.Refresh()

        ' Hides all seven groups first so no panel from the previous page stays visible; only the
        ' branches for pages 1, 2 and 7 turn their own groups back on.
        KryptonGroup11.Visible = False
        KryptonGroup10.Visible = False
        KryptonGroup9.Visible = False
        KryptonGroup1.Visible = False
        KryptonGroup3.Visible = False
        KryptonGroup4.Visible = False
        KryptonGroup2.Visible = False

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            LoadImagesForSections()
            If btnSTop.Checked = True Then
                loadtop()
            End If
            LoadDetails()
        ElseIf XtraTabControl1.SelectedTabPageIndex = 6 Then
            WebBrowser2.Url = New Uri("http://help.example/onlinehelp/ges95.html")
        ElseIf XtraTabControl1.SelectedTabPageIndex = 1 Then
            lbEditorÚprava.Items.Clear()
            ' Reads keys ai1 to ai999 of the AllItems section, skips empty values and stops the
            ' whole scan on the first read that throws.
            For i = 1 To 999
                Try
                    If Not ini7.ReadString("AllItems", "ai" & i, "") = "" Then
                        lbEditorÚprava.Items.Add(ini7.ReadString("AllItems", "ai" & i, ""))
                        ' Rewrites the stored count after each item added, so once the loop ends
                        ' it holds the number of non-empty entries found, for example 3 when only
                        ' ai1, ai4 and ai9 have values.
                        ini.Write("Stat", "items", lbEditorÚprava.Items.Count)
                    End If
                Catch ex As Exception
                    Exit For
                End Try
            Next i
            KryptonGroup9.Visible = True
        ElseIf XtraTabControl1.SelectedTabPageIndex = 4 Then
            ' The statistics range defaults to the last month up to now, so on 15 March it starts
            ' on 15 February.
            tbStatStart.Value = Now.AddMonths(-1)
            tbStatEnd.Value = Now
        ElseIf XtraTabControl1.SelectedTabPageIndex = 7 Then
            lblAktualizovat.Text = "Probíhá hledání nové verze"
            btnAktualizovat.Visible = False
            btnAktOnline.Visible = True
            btnAktOnline.Enabled = False
            KryptonButton6.Enabled = False
            btnUložitKlíč.Enabled = False
            tbActOverMail.Enabled = False
            tbActOverKlic.Enabled = False
            panStavProgramu.Visible = False

            'placka
            If Not btnUložitKlíč.Enabled = True Then
                SlideAktual_img.Images.Clear()
                SlideAktual_img.Images.Add(My.Resources.Gen_load_2)
                SlideAktiv_img.Images.Clear()
                SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
            End If

            Try
                ' RunWorkerAsync throws when the worker is still busy, so revisiting this tab
                ' during a check is silently ignored instead of failing.
                bgwAktualizace.RunWorkerAsync()
            Catch ex As Exception
            End Try

            KryptonGroup1.Visible = True
            KryptonGroup3.Visible = True
            KryptonGroup4.Visible = True
            KryptonGroup2.Visible = True
        ElseIf XtraTabControl1.SelectedTabPageIndex = 2 Then
            lbJumplistItems.Items.Clear()
            KryptonListBox2.Items.Clear()
            ' These three loops probe logoSec\gesLogoN.png for N in 100–818 and 9000–9999, listing
            ' each number whose file exists.
            For i = 100 To 799
                If My.Computer.FileSystem.FileExists(apppath & "logoSec\gesLogo" & i & ".png") Then KryptonListBox2.Items.Add(i)
            Next i
            For i = 800 To 818
                If My.Computer.FileSystem.FileExists(apppath & "logoSec\gesLogo" & i & ".png") Then KryptonListBox2.Items.Add(i)
            Next i
            For i = 9000 To 9999
                If My.Computer.FileSystem.FileExists(apppath & "logoSec\gesLogo" & i & ".png") Then KryptonListBox2.Items.Add(i)
            Next i
            For i = 1 To 999
                Try
                    If Not ini7.ReadString("AllItems", "ai" & i, "") = "" Then lbJumplistItems.Items.Add(ini7.ReadString("AllItems", "ai" & i, ""))
                Catch ex As Exception
                    Exit For
                End Try
            Next i

            'aby nemusel být nikdo nikam ručně přesouvat
            Try
                ' CreateDirectory does not fail when the folder already exists, so this runs on
                ' every visit.
                My.Computer.FileSystem.CreateDirectory(apppath & "logoSec")
            Catch ex As Exception
            End Try
            NáhledJumplistu()
            KryptonGroup10.Visible = True
            KryptonGroup11.Visible = True
        ElseIf XtraTabControl1.SelectedTabPageIndex = 5 Then
            ' Opacity is stored as a whole number, and 100 is used when it has never been saved.
            tbPrůhlednost.Value = ini.ReadInteger("General", "Opac", 100)
            Try
                My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Layout")
            Catch ex As Exception
            End Try
            cbLayouts.Items.Clear()
            cbLayouts.Items.Add("-Žádný styl-")
            ' Lists every file in the Layout folder by name after the "no style" entry at index 0.
            For i = 1 To My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "\Layout").Count
                cbLayouts.Items.Add(My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "\Layout")(i - 1)).Name)
            Next
            ' Selects the saved layout name, or the "no style" entry when none is stored.
            cbLayouts.Text = ini.ReadString("Settings", "Layout", "-Žádný styl-")
        End If

        Me.Cursor = Cursors.Default

    End Sub

End Class
