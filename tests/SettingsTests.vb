Imports Gold_EasyStart

''' <summary>Tabs 3, 5 and 6: image search, settings and help.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub SearchNeedsTheTemplateFirst()
        Fresh()
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 3
        form.tbSearchitem.Text = "kočka"
        form.KryptonButton14.PerformClick()
        Pump()
        Assert.Equal({"Nejprve je nutné provést nastavení vyhledávače"}, Messages)
        Assert.Equal(5, form.XtraTabControl1.SelectedTabPageIndex)
        form.Close()
    End Sub

    <Fact>
    Public Sub SearchTemplateIsMadeSavedAndTried()
        Fresh()
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 5
        Pump()
        form.tbVyhledávač.Text = "http://obrazky.example/?q=Paprika"
        form.KryptonButton17.PerformClick()
        Assert.Equal("http://obrazky.example/?q=*GES*", form.tbVyhledávač.Text)
        form.KryptonButton16.PerformClick()
        Assert.Equal("http://obrazky.example/?q=*GES*", Ini("set.ini", "SearchImage", "def"))
        form.KryptonButton18.PerformClick()
        Pump()
        Assert.Equal({"Nahrazeno", "Uloženo"}, Messages)
        Assert.Equal(3, form.XtraTabControl1.SelectedTabPageIndex)
        Assert.Equal("Kedlubna", form.tbSearchitem.Text)
        Assert.Equal("http://obrazky.example/?q=*GES*", form.webAdressa.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub WindowOptionsAreSavedOpacityOnlyAfterTheStartUpCheck()
        Fresh()
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 5
        form.tbPrůhlednost.Value = 60
        Assert.Null(Ini("set.ini", "General", "Opac"))
        Assert.True(WaitFor(Function() form.aktivováno = 0))
        form.tbPrůhlednost.Value = 50
        Assert.Equal(0.5, form.Opacity, 2)
        Assert.Equal("50", Ini("set.ini", "General", "Opac"))
        Click(form.chbOnTop)
        Click(form.chbGrEff)
        Assert.True(form.TopMost)
        Assert.Equal({"True", "False"}, {Ini("set.ini", "General", "OnTop"), Ini("set.ini", "General", "GrEff")})
        form.Close()
    End Sub

    <Fact>
    Public Sub TaskbarOptionSwitchesOnTheShownWindowAndHoldsAtTheNextStart()
        FreshItems()
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 5
        Pump()
        Click(form.chbOnTask)
        Pump()
        Assert.False(form.ShowInTaskbar)
        Assert.Equal("False", Ini("set.ini", "General", "OnTask"))
        form.XtraTabControl1.SelectedTabPageIndex = 0
        Click(form.btnS2)
        Assert.Equal("Gama", form.btnP1.Text)
        form.Location = New Point(40, 60)
        form.Close()
        Assert.Equal({"40", "60"}, {Ini("set.ini", "General", "LocX"), Ini("set.ini", "General", "LocY")})

        form = Start()
        Assert.True(form.Visible)
        Assert.False(form.ShowInTaskbar)
        Click(form.chbOnTask)
        Pump()
        Assert.True(form.ShowInTaskbar)
        Assert.Equal("True", Ini("set.ini", "General", "OnTask"))
        form.Close()
    End Sub

    <Fact>
    Public Sub LayoutsAreListedPreviewedAndDownloaded()
        Fresh()
        Picture(Path.Combine(Folder, "Layout", "modra.png"), 900, 500)
        Picture(Path.Combine(Web, "vzhledy", "zelena.png"), 900, 500)
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 5
        Pump()
        Assert.Equal({"-Žádný styl-", "modra.png"}, form.cbLayouts.Items.Cast(Of String))
        form.cbLayouts.SelectedItem = "modra.png"
        Assert.NotNull(form.PictureBox2.StateCommon.Image)

        form.tbUrlLayout.Text = "http://www.layouts.example/vzhledy/zelena.png"
        form.btnVP00.PerformClick()
        Pump()
        Assert.Equal({"Obrázek je uložen pod názvem: zelena.png"}, Messages)
        Assert.True(File.Exists(Path.Combine(Folder, "Layout", "zelena.png")))
        Assert.Contains("zelena.png", form.cbLayouts.Items.Cast(Of String))
        Assert.Equal("", form.tbUrlLayout.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub HelpTabShowsTheHelpPage()
        Fresh()
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 6
        Pump()
        Assert.True(form.WebBrowser2.Visible)
        Assert.False(form.KryptonGroup9.Visible)
        form.Close()
    End Sub
End Class
