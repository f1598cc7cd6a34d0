' Stand-in for GesQRun.exe: starts an item from data7.ini, waits for it and records the run.

Module Program
    Sub Main(ByVal args As String())
        Dim složka As String = AppDomain.CurrentDomain.BaseDirectory
        Dim ini7 As New IniReader(Path.Combine(složka, "data7.ini"))
        Dim název As String = String.Join(" ", args).Replace("+M", " ")
        Dim cíl As String = ini7.ReadString(název, "Path", "")
        If cíl.EndsWith(".lnk", StringComparison.OrdinalIgnoreCase) Then cíl = ShortcutTarget(cíl)
        Dim info As New ProcessStartInfo(cíl)
        info.UseShellExecute = False
        info.WorkingDirectory = Path.GetDirectoryName(cíl)
        Dim začátek As Date = Now
        Process.Start(info).WaitForExit()
        Dim sekundy As Integer = CInt((Now - začátek).TotalSeconds)

        Dim score As Integer = ini7.ReadInteger(název, "Score", 0) + 1
        ini7.Write(název, "Score", score)
        ini7.Write(název, "TimePlay", ini7.ReadInteger(název, "TimePlay", 0) + sekundy)
        If score > ini7.ReadInteger("Global", "Score", 0) Then ini7.Write("Global", "Score", score)

        Dim iniStat As New IniReader(Path.Combine(složka, "stat9.ini"))
        Dim sekce As List(Of String) = iniStat.GetSectionNames()
        Dim i As Integer = 1
        While sekce.Exists(Function(s) s.Equals("StatNo_" & i, StringComparison.OrdinalIgnoreCase))
            i += 1
        End While
        iniStat.Write("StatNo_" & i, "StartD", Date.Today.ToShortDateString)
        iniStat.Write("StatNo_" & i, "Name", název)
        iniStat.Write("StatNo_" & i, "GamePlay", sekundy)
    End Sub
End Module
