' Builds a day-by-name statistics page and manages downloadable layout images for the form.
' KryptonButton27 gates on activation, hides itself, and runs either KryptonButton25_Click or the
' detailed generator KryptonButton26_Click_1. The preset buttons only set the date range and mode
' before calling KryptonButton27. The generator fills iniStatTemp with sums per name and date,
' turns them into array rows, wraps them with tbFinB1 and tbFinB2, writes WebStats.html and shows
' it in wbStats, moving pbGenerování along as a rough progress figure. The layout handlers
' download, preview and save a layout choice, then call LoadLayout.
Imports Gold_EasyStart.workIni
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    Private Sub KryptonButton26_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton26.Click

        Try
            ' Removes the scratch file left by an earlier run; any failure, such as the file not
            ' existing, is swallowed.
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\statTemp.ini")
        Catch ex As Exception
        End Try
        Dim StatDate As Date
        Dim PocetXX As Integer
        Dim cPoc As Integer = 0
        Dim ZobDenCelk As Integer = 0
        Dim Pocet As Integer
        Dim StatTemp As Integer = 0
        Dim StatJmeno As String
        Dim StatText As String
        Dim StatText2 As String
        Dim StatPoc As Integer
        ' The day count includes both ends: 1st to 7th gives a 6-day difference plus 1, so 7 rows.
        If tbStatEnd.Value.Date = tbStatStart.Value.Date Then
            ZobDenCelk = 1
        Else
            ZobDenCelk = (tbStatEnd.Value.Date - tbStatStart.Value.Date).Days + 1
        End If
        lbStat.Items.Clear()
        TextBox3.Text = ""
        tbwebtemp.Text = ""
        timStatistiky.Enabled = False
        wbStats.Visible = False
        PocetXX = 1
        ' Scans every record section StatNo_1 to StatNo_9999. A section without StartD gets the
        ' 1.1.1900 default, which falls outside any recent range and is skipped.
        While PocetXX < 9999 + 1

            StatDate = iniStat.ReadString("StatNo_" & PocetXX, "StartD", "1.1.1900")
            If tbStatStart.Value.Date <= StatDate.Date And StatDate.Date <= tbStatEnd.Value.Date Then

                StatJmeno = iniStat.ReadString("StatNo_" & PocetXX, "Name", "-")
                ' Adds this record's GamePlay to the running total stored under its name and date,
                ' so several records for one name on one day are summed.
                StatTemp = iniStatTemp.ReadInteger(StatJmeno, StatDate, 0) + iniStat.ReadInteger("StatNo_" & PocetXX, "GamePlay", 0)
                iniStatTemp.Write(StatJmeno, StatDate.ToShortDateString, StatTemp)

            End If

            ' Twenty checkpoints, one every 500 records plus the last, move progress from 0 to 20
            ' during the scan.
            If PocetXX = 500 Or PocetXX = 1000 Or PocetXX = 1500 Or PocetXX = 2000 Or PocetXX = 2500 Or PocetXX = 3000 Or PocetXX = 3500 Or PocetXX = 4000 Or PocetXX = 4500 Or PocetXX = 5000 Or PocetXX = 5500 Or PocetXX = 6000 Or PocetXX = 6500 Or PocetXX = 7000 Or PocetXX = 7500 Or PocetXX = 8000 Or PocetXX = 8500 Or PocetXX = 9000 Or PocetXX = 9500 Or PocetXX = 9999 Then
                cPoc = cPoc + 1
                pbGenerování.Text = cPoc
                Me.Refresh()
            End If

            PocetXX = PocetXX + 1
        End While
        StatText2 = ""
        ' Header row: 'Den' followed by every name section in iniStatTemp's order. The data rows
        ' use the same order, so the columns line up.
        StatText = "['Den',"
        For Pocet = 0 To iniStatTemp.GetSectionNames.Count - 1
            StatText = StatText & "'" & iniStatTemp.GetSectionNames(Pocet) & "',"

        Next
        ' Drops the trailing comma before closing the row, e.g. "['Den','A','B',]" becomes
        ' "['Den','A','B'],".
        StatText = StatText.Remove(StatText.Length - 1, 1) & "]," : StatText2 = StatText2 & vbNewLine & StatText : StatText = ""
        For StatPoc = 0 To ZobDenCelk - 1
            ' Row label is day and month without a year, e.g. "5.3.", so ranges longer than a year
            ' repeat labels.
            StatText = "['" & tbStatStart.Value.AddDays(StatPoc).Day & "." & tbStatStart.Value.AddDays(StatPoc).Month & ".',"
            For StatTemp = 0 To iniStatTemp.GetSectionNames.Count - 1
                ' A name with no entry for this day reads as 0. For names A=4 and B missing, the
                ' row becomes "['5.3.',4,0],".
                StatText = StatText & iniStatTemp.ReadInteger(iniStatTemp.GetSectionNames(StatTemp), tbStatStart.Value.AddDays(StatPoc).ToShortDateString, 0) & ","
            Next
            StatText = StatText.Remove(StatText.Length - 1, 1) & "]," : StatText2 = StatText2 & vbNewLine & StatText
            ' Spreads about 70 points over the days: for 7 days Int(70/7-1)=9 per row, ending near
            ' 20+63=83. Past 70 days the step turns negative, so the check below only ever raises
            ' the shown value.
            cPoc = cPoc + Int(70 / ZobDenCelk - 1)
            If CDbl(pbGenerování.Text) < cPoc Then
                pbGenerování.Text = cPoc
                Me.Refresh()
            End If
        Next
        ' Strips the comma after the last row so the rows end as a complete list.
        StatText2 = StatText2.Remove(StatText2.Length - 1, 1)
        TextBox3.Text = StatText2


        cPoc = 95
        pbGenerování.Text = cPoc
        Me.Refresh()
        ' The page is the fixed text in tbFinB1, then the generated rows, then tbFinB2.
        tbwebtemp.Text = tbFinB1.Text & vbNewLine & TextBox3.Text & vbNewLine & tbFinB2.Text
        Me.Refresh()
        ' Written as UTF-8 text, so the file holds the HTML itself with its accents.
        My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\WebStats.html", tbwebtemp.Text, False, System.Text.Encoding.UTF8)
        Me.Refresh()
        timStatistiky.Enabled = True
        wbStats.Navigate(My.Application.Info.DirectoryPath & "\WebStats.html")

        cPoc = 97
        pbGenerování.Text = cPoc
        Me.Refresh()
    End Sub
    Private Sub panStat_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles panStat.Paint

    End Sub
    Private Sub KryptonButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton27.Click
        ' Without activation, switches to the btnS1 view, shows the activation state and runs no
        ' report.
        If aktivováno = 0 Then
            btnS1.Checked = True : btnS1_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
            Exit Sub
        End If
        ' Hiding this button fires its VisibleChanged handler, which disables every preset button
        ' while it stays hidden.
        KryptonButton27.Visible = False
        ' The rbJednoduchý mode runs the KryptonButton25 report. Any other mode runs the detailed
        ' report above.
        If rbJednoduchý.Checked = True Then
            KryptonButton25_Click(Nothing, Nothing)
        Else
            KryptonButton26_Click_1(Nothing, Nothing)
        End If
    End Sub

    Private Sub pbGenerování_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbGenerování.TextChanged
    End Sub

    Private Sub ButtonSpecAny5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny5.Click
        panStat.Visible = True
    End Sub

    Private Sub ButtonSpecAny6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny6.Click
        panStat.Visible = False
    End Sub
    Private Sub KryptonButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton28.Click
        ' The detailed presets (7 and 14 days, 1 and 2 months) end at the current time and force
        ' rbDetailní before generating.
        tbStatStart.Value = Now.AddDays(-7)
        tbStatEnd.Value = Now : rbDetailní.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton31.Click
        tbStatStart.Value = Now.AddDays(-14)
        tbStatEnd.Value = Now : rbDetailní.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton33.Click
        tbStatStart.Value = Now.AddMonths(-1)
        tbStatEnd.Value = Now : rbDetailní.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton35.Click
        tbStatStart.Value = Now.AddMonths(-2)
        tbStatEnd.Value = Now : rbDetailní.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton29.Click
        ' The rbJednoduchý presets cover 1, 2 and 6 months and 1 year, and run the same shared
        ' entry point.
        tbStatStart.Value = Now.AddMonths(-1)
        tbStatEnd.Value = Now : rbJednoduchý.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton30.Click
        tbStatStart.Value = Now.AddMonths(-2)
        tbStatEnd.Value = Now : rbJednoduchý.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton32.Click
        tbStatStart.Value = Now.AddMonths(-6)
        tbStatEnd.Value = Now : rbJednoduchý.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonButton34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton34.Click
        tbStatStart.Value = Now.AddYears(-1)
        tbStatEnd.Value = Now : rbJednoduchý.Checked = True : KryptonButton27_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Keeps the eight preset buttons usable only while KryptonButton27 is visible.
    ''' </summary>
    Private Sub KryptonButton27_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton27.VisibleChanged
        KryptonButton28.Enabled = KryptonButton27.Visible
        KryptonButton29.Enabled = KryptonButton27.Visible
        KryptonButton30.Enabled = KryptonButton27.Visible
        KryptonButton31.Enabled = KryptonButton27.Visible
        KryptonButton32.Enabled = KryptonButton27.Visible
        KryptonButton33.Enabled = KryptonButton27.Visible
        KryptonButton34.Enabled = KryptonButton27.Visible
        KryptonButton35.Enabled = KryptonButton27.Visible
        Me.Refresh()
    End Sub
    Private Sub btnVP02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVP02.Click
        Try
            ' Opens the page with the system's default handler. Any failure to start it is
            ' ignored.
            Process.Start("http://www.layouts.example/layout.html")
        Catch ex As Exception
        End Try

    End Sub
    Private Sub btnVP00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVP00.Click
        Try

            ' Saves into the Layout folder under the last path segment of the URL. This overload
            ' does not overwrite, so an existing file of that name throws and lands in the error
            ' box.
            My.Computer.Network.DownloadFile(tbUrlLayout.Text, My.Application.Info.DirectoryPath & "\Layout\" & System.IO.Path.GetFileName(tbUrlLayout.Text))
            ' Runs the tab page handler again now that the new file is on disk.
            XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
            KryptonMessageBox.Show("Obrázek je uložen pod názvem: " & System.IO.Path.GetFileName(tbUrlLayout.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The URL box is cleared only after a successful download.
            tbUrlLayout.Text = ""
        Catch ex As Exception
            KryptonMessageBox.Show("Problém při stahování obrázku vzhledu: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnVP01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVP01.Click
        If aktivováno = 0 Then
            btnS1.Checked = True : btnS1_Click(Nothing, Nothing)
            NeaktivovánoZobrazitStav()
            Exit Sub
        End If
        ' Layout name and X/Y offsets are saved under Settings before LoadLayout runs.
        ini.Write("Settings", "Layout", cbLayouts.Text)
        ini.Write("Settings", "LayoutX", LayoutCorX.Value)
        ini.Write("Settings", "LayoutY", LayoutCorY.Value)
        LoadLayout()
    End Sub
    Private Sub KryptonLinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel9.LinkClicked
        KryptonMessageBox.Show("Bližší informace naleznete v nápovědě", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub cbLayouts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLayouts.SelectedIndexChanged
        Try
            ' Previews the selected file from the Layout folder. A missing or unreadable image
            ' clears the preview instead of raising an error.
            PictureBox2.StateCommon.Image = Drawing.Image.FromFile(My.Application.Info.DirectoryPath & "/Layout/" & cbLayouts.Text)
        Catch ex As Exception
            PictureBox2.StateCommon.Image = Nothing
        End Try
    End Sub


End Class
