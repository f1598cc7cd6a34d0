Imports Gold_EasyStart

''' <summary>
''' The gated jobs of a copy that is not activated: after the start-up check each shows the status
''' panel and the activation notice instead, and does nothing else.
''' </summary>
Public Class GateTests

    Private ReadOnly notice As String = "Tuto akci lze použít pouze u aktivované verze." & vbNewLine & "Zvolte ""Vyřešit objevené problémy"" a aktivujte zdarma tento program."

    Private Sub Gated(form As Form1, count As Integer)
        Assert.Equal(Enumerable.Repeat(notice, count), Messages)
        Assert.True(form.panStavProgramu.Visible)
    End Sub

    <Fact>
    Public Sub LauncherGates()
        FreshItems()
        Dim form As Form1 = StartChecked()
        Click(form.btnS9)
        Click(form.btnS10)
        Assert.True(form.btnS1.Checked)
        Assert.Equal("Alfa", form.btnP1.Text)
        Click(form.btnNextSekce2)
        Assert.True(form.btnNextSekce1.Checked)
        Click(form.btnP1)
        form.btnMinStart.PerformClick()
        Pump()
        Gated(form, 4)
        Assert.NotEqual(FormWindowState.Minimized, form.WindowState)
        Assert.Null(Ini("data7.ini", "TopScore", "ts0"))
        form.Close()
    End Sub

    <Fact>
    Public Sub EditorGates()
        FreshItems()
        Dim form As Form1 = StartChecked()
        form.XtraTabControl1.SelectedTabPageIndex = 1
        form.lbEditorÚprava.SelectedItem = "Alfa"
        Pump()
        Drop(form.tbObrázek2, Path.Combine(Folder, "pics", "a1.png"))
        Assert.EndsWith("a2.png", form.tbObrázek2.Text)
        form.KryptonButton9.PerformClick()
        Answer = DialogResult.Yes
        form.KryptonButton10.PerformClick()
        Pump()
        Gated(form, 3)
        Assert.Equal("Alfa", Ini("data7.ini", "ItemsSection1", "Item1"))
        Assert.Equal("Alfa", Ini("data7.ini", "AllItems", "ai1"))
        form.Close()
    End Sub

    <Fact>
    Public Sub IconJumpListStatisticsAndLayoutGates()
        FreshItems()
        Picture(Path.Combine(Folder, "Layout", "modra.png"), 900, 500)
        Dim form As Form1 = StartChecked()
        form.XtraTabControl1.SelectedTabPageIndex = 2
        Pump()
        Drop(form.tbMyPicture, Path.Combine(Folder, "pics", "a1.png"))
        form.rbTransWhite.Checked = True
        Pump()
        Assert.False(File.Exists(Path.Combine(Folder, "logoSec", "gesLogo100.png")))
        form.lbJumplistItems.SelectedItem = "Beta hra"
        form.KryptonButton12.PerformClick()
        Assert.Null(Ini("set.ini", "JumpList", "Item1Name"))

        form.XtraTabControl1.SelectedTabPageIndex = 4
        form.KryptonButton27.PerformClick()
        form.KryptonButton29.PerformClick()
        Assert.False(File.Exists(Path.Combine(Folder, "WebStats.html")))

        form.XtraTabControl1.SelectedTabPageIndex = 5
        form.cbLayouts.SelectedItem = "modra.png"
        form.btnVP01.PerformClick()
        Pump()
        Gated(form, 5)
        Assert.Null(Ini("set.ini", "Settings", "Layout"))
        form.Close()
    End Sub
End Class
