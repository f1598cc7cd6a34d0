Imports Gold_EasyStart

''' <summary>Tab 4: the play reports, through the report buttons behind KryptonButton27.</summary>
Public Class StatsTests

    Private ReadOnly day As New Date(2026, 6, 11)

    Private Function Stats(fromDay As Integer, toDay As Integer) As Form1
        Dim records As New List(Of String)
        Dim plays = {Tuple.Create(day, "Pasiáns", 60), Tuple.Create(day, "Pasiáns", 30), Tuple.Create(day.AddDays(1), "Šachy", 10), Tuple.Create(day.AddDays(9), "Pasiáns", 5)}
        For i As Integer = 0 To plays.Length - 1
            records.AddRange({"[StatNo_" & (i + 1) & "]", "StartD=" & plays(i).Item1.ToShortDateString, "Name=" & plays(i).Item2, "GamePlay=" & plays(i).Item3})
        Next
        Fresh("stat9.ini", String.Join(vbLf, records))
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 4
        form.tbStatStart.Value = day.AddDays(fromDay).AddHours(12)
        form.tbStatEnd.Value = day.AddDays(toDay).AddHours(12)
        Return form
    End Function

    Private Function Report(form As Form1) As String
        Assert.True(WaitFor(Function() form.wbStats.Visible))
        Assert.Equal("0", form.pbGenerování.Text)
        Return File.ReadAllText(Path.Combine(Folder, "WebStats.html"))
    End Function

    <Fact>
    Public Sub SimpleReportSumsTheDailyPlay()
        Dim form As Form1 = Stats(-1, 1)
        Click(form.KryptonButton25)
        Assert.Equal("97", form.pbGenerování.Text)
        Dim page As String = Report(form)
        Assert.StartsWith(form.tbFinA1.Text, page)
        Assert.EndsWith(form.tbFinA2.Text, page.TrimEnd())
        Assert.Contains("[new Date(2026, 5, 10),0, null, null,0, null, null],", page)
        Assert.Contains("[new Date(2026, 5, 11),90, null, null,90, null, null],", page)
        Assert.Contains("[new Date(2026, 5, 12),10, null, null,10, null, null],", page)
        form.Close()
    End Sub

    <Fact>
    Public Sub SimpleReportRefusesAPeriodThatEndsBeforeItStarts()
        Dim form As Form1 = Stats(1, -1)
        Click(form.KryptonButton25)
        Assert.Equal({"Pro zvolená data nelze sestavit graf"}, Messages)
        Assert.False(File.Exists(Path.Combine(Folder, "WebStats.html")))
        form.Close()
    End Sub

    <Fact>
    Public Sub DetailedReportTotalsEachItemPerDayAfreshOnEachRun()
        Dim form As Form1 = Stats(-1, 1)
        Dim rows As String = "['Den','Pasiáns','Šachy']," & vbLf & "['10.6.',0,0]," & vbLf & "['11.6.',90,0]," & vbLf & "['12.6.',0,10]" & vbLf & form.tbFinB2.Text
        Click(form.KryptonButton26)
        Dim page As String = Report(form).Replace(vbCr, "")
        Assert.StartsWith(form.tbFinB1.Text, page)
        Assert.Contains(rows, page)
        ' statTemp.ini is deleted before each run, so the totals are not added twice.
        Click(form.KryptonButton26)
        Assert.Contains(rows, Report(form).Replace(vbCr, ""))
        form.Close()
    End Sub
End Class
