Imports Gold_EasyStart

''' <summary>The start, the start-up checks, and tab 7: update check and activation.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartRestoresTheWindowAndDeletesQueuedIconsClosingSavesThePosition()
        Fresh("set.ini", "[General]" & vbLf & "LocX=40" & vbLf & "LocY=30" & vbLf & "Opac=80" & vbLf & "OnTop=True" & vbLf & "GrEff=False" & vbLf &
              "[SearchImage]" & vbLf & "def=http://obrazky.example/?q=*GES*" & vbLf & "[DelSectionIcons]" & vbLf & "no0=150" & vbLf &
              "[Settings]" & vbLf & "Layout=pozadi.png" & vbLf)
        Picture(Path.Combine(Folder, "logoSec", "gesLogo150.png"), 55, 55)
        Picture(Path.Combine(Folder, "Layout", "pozadi.png"), 900, 500)
        Dim form As Form1 = Start()
        Assert.Equal(New Point(40, 30), form.Location)
        Assert.Equal(0.8, form.Opacity, 2)
        Assert.True(form.TopMost)
        Assert.False(form.chbGrEff.Checked)
        Assert.Equal("http://obrazky.example/?q=*GES*", form.tbVyhledávač.Text)
        Assert.Equal(0, form.XtraTabControl1.SelectedTabPageIndex)
        Assert.False(File.Exists(Path.Combine(Folder, "logoSec", "gesLogo150.png")))
        Assert.Null(Ini("set.ini", "DelSectionIcons", "no0"))
        Assert.Equal({"Akce smazání ikon byla dokončena"}, Messages)
        Assert.NotNull(form.StateCommon.Header.Back.Image)
        Assert.NotNull(form.KryptonPanel2.StateCommon.Image)

        form.Location = New Point(60, 70)
        Pump()
        form.Close()
        Assert.Equal({"60", "70"}, {Ini("set.ini", "General", "LocX"), Ini("set.ini", "General", "LocY")})
    End Sub

    <Fact>
    Public Sub StatusPanelShowsTheStartUpChecksAndLeadsToTab7()
        Fresh()
        Dim form As Form1 = StartChecked()
        Assert.Equal(0, form.aktivováno)
        Assert.True(form.panStavProgramu.Visible)
        Assert.True(WaitFor(Function() form.SlideAktivace.CurrentImageIndex = 1))

        Click(form.KryptonHeader1.Controls.OfType(Of Button).Single())
        Assert.False(form.panStavProgramu.Visible)
        Click(form.btnS9)
        Assert.Equal({"Tuto akci lze použít pouze u aktivované verze." & vbNewLine & "Zvolte ""Vyřešit objevené problémy"" a aktivujte zdarma tento program."}, Messages)
        Assert.True(form.panStavProgramu.Visible)

        form.btnVyřešit.PerformClick()
        Pump()
        Assert.False(form.panStavProgramu.Visible)
        Assert.Equal(7, form.XtraTabControl1.SelectedTabPageIndex)
        form.Close()
    End Sub

    <Theory>
    <InlineData("951", "Program je aktuální", False)>
    <InlineData("952", "Novější verze uvolněna", True)>
    <InlineData("1000", "Novější verze uvolněna", True)>
    <InlineData(Nothing, "Kontrolu nelze dokončit", False)>
    Public Sub UpdateCheckComparesTheServersVersion(version As String, result As String, offered As Boolean)
        Fresh()
        If version Is Nothing Then File.Delete(Path.Combine(Web, "aktual", "verges.txt")) Else File.WriteAllText(Path.Combine(Web, "aktual", "verges.txt"), version)
        Dim form As Form1 = StartChecked()
        form.XtraTabControl1.SelectedTabPageIndex = 7
        Assert.True(WaitFor(Function() form.lblAktualizovat.Text <> "Probíhá hledání nové verze"))
        Assert.Equal(result, form.lblAktualizovat.Text)
        Assert.Equal(offered, form.btnAktualizovat.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub OnlineActivationIsRefusedAndTheCopyStaysNotActivated()
        Fresh()
        Dim form As Form1 = StartChecked()
        form.XtraTabControl1.SelectedTabPageIndex = 7
        Assert.True(WaitFor(Function() form.btnAktOnline.Enabled))
        form.btnAktOnline.PerformClick()
        Assert.True(WaitFor(Function() form.timOProgramu_ID_mess = 20))
        Assert.StartsWith("Nepodařilo se získat aktivační klíč", Messages.Single())
        Assert.Equal(0, form.aktivováno)
        Assert.Null(Ini("set.ini", "Activate", "Key"))
        form.Close()
    End Sub

    <Fact>
    Public Sub OfflineActivationRejectsAWrongKeyAndMalformedInput()
        Fresh()
        Dim form As Form1 = StartChecked()
        form.XtraTabControl1.SelectedTabPageIndex = 7
        Assert.True(WaitFor(Function() form.btnUložitKlíč.Enabled))
        form.tbActOverMail.Text = "ABCDEFGH"
        form.tbActOverKlic.Text = "0100-1000-0000-1111"
        form.btnUložitKlíč.PerformClick()
        Assert.True(WaitFor(Function() form.btnUložitKlíč.Enabled))
        form.tbActOverMail.Text = "AB"
        form.btnUložitKlíč.PerformClick()
        Pump()
        Assert.Equal({"Chybný aktivační klíč", "Chyba ve vstupních datech. Zadejte je prosím znovu."}, Messages)
        Assert.Equal(0, form.aktivováno)
        Assert.Null(Ini("set.ini", "Activate", "Key"))
        form.Close()
    End Sub
End Class
