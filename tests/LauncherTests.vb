Imports Gold_EasyStart

''' <summary>Tab 0: sections, the Top list, choosing and starting an item.</summary>
Public Class LauncherTests

    <Fact>
    Public Sub SectionButtonsShowTheirItemsIconsAndLogos()
        FreshItems()
        Dim form As Form1 = Start()
        Click(form.btnS1)
        Assert.Equal({"Alfa", "Beta hra", ""}, {form.btnP1.Text, form.btnP2.Text, form.btnP3.Text})
        Assert.NotNull(form.btnP1.Values.Image)
        Assert.NotNull(form.btnS1.Values.Image)
        Assert.Null(form.btnS2.Values.Image)

        Click(form.btnS2)
        Assert.True(form.btnS2.Checked)
        Assert.False(form.btnS1.Checked)
        Assert.Equal("Gama", form.btnP1.Text)

        ' Group 21: the checked second button now shows section 22, which is empty.
        Click(form.btnNextSekce3)
        Assert.Equal("", form.btnP1.Text)
        Assert.Null(form.btnS1.Values.Image)
        form.Close()
    End Sub

    <Fact>
    Public Sub TopListShowsTheNamesThatCreateTop10Wrote()
        FreshItems()
        File.AppendAllText(Path.Combine(Folder, "data7.ini"), vbLf & "[TopScore]" & vbLf & "ts0=Gama" & vbLf & "ts1=Alfa" & vbLf)
        Dim form As Form1 = Start()
        Assert.True(form.btnSTop.Checked)
        Assert.Equal({"Gama", "Alfa", ""}, {form.btnP1.Text, form.btnP2.Text, form.btnP3.Text})
        Click(form.btnS2)
        Click(form.btnSTop)
        Assert.Equal("Gama", form.btnP1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ChoosingAnItemShowsItsDetailsAndPictures()
        FreshItems()
        Dim form As Form1 = Start()
        Assert.False(form.btnStart.Enabled)
        Click(form.btnS1)
        Click(form.btnP1)
        Assert.Equal("Alfa", form.lblNázev.Text)
        Assert.Equal("Akce", form.lblNázev.Values.Description)
        Assert.Equal("První", form.txDescription.Text)
        Assert.Equal("3", form.pbScore.Text)
        Assert.Equal("2:05", form.lblTimePlay.Text)
        Assert.False(form.lblCílNeexistuje.Visible)
        Assert.True(form.btnStart.Enabled AndAlso form.btnMinStart.Enabled)
        Assert.True(WaitFor(Function() form.imgSlide.Images.Count = 3))

        ' An empty button chooses nothing; an item whose target is gone says so.
        Click(form.btnP3)
        Assert.Equal("Alfa", form.lblNázev.Text)
        Click(form.btnS2)
        Click(form.btnP1)
        Assert.Equal("Gama", form.lblNázev.Text)
        Assert.True(form.lblCílNeexistuje.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartingAnItemRunsGesQRunWhichRecordsTheRun()
        FreshItems()
        Dim form As Form1 = Start()
        Click(form.btnS1)
        Click(form.btnP1)
        Click(form.btnStart)
        Assert.True(form.panZpráva.Visible)
        Assert.Equal("Pozor", form.rtboxMess.Text)
        Assert.Null(Ini("data7.ini", "TopScore", "ts0"))

        Click(form.KryptonButton3)
        Assert.True(form.IsDisposed)
        Assert.Equal("ok", Ini("set.ini", "GesQRun", "msg"))
        Assert.Equal("Beta hra", Ini("data7.ini", "TopScore", "ts0"))
        Assert.True(WaitFor(Function() Ini("stat9.ini", "StatNo_1", "GamePlay") IsNot Nothing))
        Assert.Equal("Alfa", Ini("stat9.ini", "StatNo_1", "Name"))
        Assert.Equal(Date.Today, CDate(Ini("stat9.ini", "StatNo_1", "StartD")))

        form = Start()
        Click(form.btnS1)
        Click(form.btnP1)
        Click(form.KryptonButton4)
        Assert.Equal(1, form.XtraTabControl1.SelectedTabPageIndex)
        Assert.Equal("Alfa", form.lbEditorÚprava.SelectedItem)
        Assert.Equal("Spuštěno 4x; 2:05", form.lblStarts.Text)
        form.Close()
    End Sub

    ''' <summary>The minimized start, past its activation gate, keeps the window and the chosen item.</summary>
    <Fact>
    Public Sub AMinimizedStartCanBeRepeated()
        FreshItems()
        Dim form As Form1 = Start()
        Click(form.btnS1)
        Click(form.btnP2)
        GetType(Form1).GetField("TypStartu", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, "Minimalize")
        form.StartPoložky()
        Assert.True(WaitFor(Function() Ini("stat9.ini", "StatNo_1", "GamePlay") IsNot Nothing))
        form.StartPoložky()
        Assert.True(WaitFor(Function() Ini("stat9.ini", "StatNo_2", "GamePlay") IsNot Nothing))
        Assert.Equal({"Beta hra", "Beta hra"}, {Ini("stat9.ini", "StatNo_1", "Name"), Ini("stat9.ini", "StatNo_2", "Name")})
        Assert.Empty(Messages)
        Assert.False(form.IsDisposed)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartingAnItemWithoutItsTargetFails()
        FreshItems()
        Dim form As Form1 = Start()
        Click(form.btnS2)
        Click(form.btnP1)
        Click(form.btnStart)
        Click(form.btnP2)
        Click(form.btnStart)
        Assert.Equal({"Položku nelze spustit: Cílový soubor nenalezen", "Položku nelze spustit: Cíl ze zástupce nenalezen"}, Messages)
        Assert.False(form.IsDisposed)
        Assert.Null(Ini("set.ini", "GesQRun", "msg"))
        form.Close()
    End Sub
End Class
