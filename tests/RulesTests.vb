Imports Gold_EasyStart
Imports Gold_EasyStart.workIni

''' <summary>The INI file and shortcut rules that the jobs rest on.</summary>
Public Class RulesTests

    <Fact>
    Public Sub IniFileIsReadFromDiskWithNamesMatchedWithoutRegardToCase()
        Dim file As String = Path.Combine(Path.GetTempPath(), "rules-" & Guid.NewGuid().ToString() & ".ini")
        Dim ini As New IniReader(file)
        Assert.Equal("x", ini.ReadString("Hra", "Path", "x"))
        Assert.Equal(7, ini.ReadInteger("Hra", "Score", 7))
        Assert.False(IO.File.Exists(file))

        ini.Write("Hra", "Score", 3)
        ini.Write("Global", "Score", 5D)
        ini.Write("hra", "SCORE", 4)
        ini.Write("Hra", "OnTop", True)
        Assert.Equal({"[Hra]", "Score=4", "OnTop=True", "[Global]", "Score=5"}, IO.File.ReadAllLines(file))
        Assert.Equal(4, New IniReader(file).ReadInteger("HRA", "score", 0))
        Assert.True(ini.ReadBoolean("Hra", "OnTop", False))
        Assert.Equal({"Hra", "Global"}, ini.GetSectionNames())

        ini.DeleteKey("Hra", "score")
        ini.DeleteSection("GLOBAL")
        Assert.Equal({"[Hra]", "OnTop=True"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
        Assert.Empty(ini.GetSectionNames())
        Assert.Equal("", ini.ReadString("Hra", "OnTop", ""))
    End Sub

    <Fact>
    Public Sub AnUnreadableShortcutCountsAsAMissingTarget()
        FreshItems()
        IO.File.WriteAllText(Path.Combine(Folder, "targets", "vadny.lnk"), "není zástupce")
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 1
        form.tbCíl.Text = Path.Combine(Folder, "targets", "vadny.lnk")
        Assert.True(form.lblCilNeexistuje.Visible)
        form.tbCíl.Text = Path.Combine(Folder, "targets", "chybí.sh")
        Assert.False(form.lblCilNeexistuje.Visible)
        form.Close()
    End Sub
End Class
