Imports Gold_EasyStart

''' <summary>Tab 2: section icons and the jump list.</summary>
Public Class IconsTests

    <Fact>
    Public Sub IconsAreAssignedToSectionsAndQueuedForDeletion()
        FreshItems()
        Picture(Path.Combine(Folder, "logoSec", "gesLogo151.png"), 55, 55)
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 2
        Pump()
        Assert.Equal({150, 151}, form.KryptonListBox2.Items.Cast(Of Integer))
        form.KryptonButton11.PerformClick()
        form.KryptonListBox3.SelectedItem = "5"
        form.KryptonListBox2.SelectedItem = 151
        Pump()
        Assert.NotNull(form.KryptonCheckButton1.Values.Image)
        Assert.Null(form.KryptonCheckButton2.Values.Image)
        form.KryptonButton11.PerformClick()
        Pump()
        Assert.Equal("151", Ini("data7.ini", "SectionImages", "si5"))
        Assert.NotNull(form.KryptonCheckButton2.Values.Image)

        form.KryptonListBox3.SelectedItem = "3"
        form.KryptonButton22.PerformClick()
        Pump()
        Assert.Equal({"151", "176"}, {Ini("data7.ini", "SectionImages", "si3"), Ini("data7.ini", "SectionImages", "si28")})

        form.KryptonButton21.PerformClick()
        Pump()
        Assert.Equal("151", Ini("set.ini", "DelSectionIcons", "no0"))
        Assert.True(form.btnIkonaRestart.Visible)
        Assert.Equal({"Nevybrali jste sekci nebo obrázek", "Obrázek přiřazen k sekci", "Obrázek přiřazen k sekci",
                      "Požadavek na smazání ikony byl uložen." & vbNewLine & "Akci dokončíte restartem programu."}, Messages)
        form.Close()
        Start().Close()
        Assert.False(File.Exists(Path.Combine(Folder, "logoSec", "gesLogo151.png")))
    End Sub

    <Fact>
    Public Sub JumpListHoldsTheShortcutItemsOfItsSlots()
        FreshItems("set.ini", "[JumpList]" & vbLf & "Item1Name=Beta hra" & vbLf & "Item2Name=Delta" & vbLf & "Item3Name=Alfa" & vbLf)
        Dim form As Form1 = StartChecked()
        Dim links = form.MYjumplist.Categories.Single().Links
        Assert.Equal("Beta hra", links.Single().Title)
        Assert.Equal("""Beta hra""", links.Single().Arguments)
        Assert.EndsWith("GesQRun.exe", links.Single().Path)
        Assert.False(form.lblJumpMess.Visible)

        form.XtraTabControl1.SelectedTabPageIndex = 2
        Pump()
        Assert.Equal({"Beta hra", "Delta", "-"}, {form.lblJump1.Text, form.lblJump2.Text, form.lblJump4.Text})
        Assert.Equal({False, True, False}, {form.btnJump1.Visible, form.btnJump2.Visible, form.btnJump3.Visible})
        Click(form.btnJump2)
        Assert.Equal({"Cíl této položky neexistuje."}, Messages)

        form.numUmístění.Value = 1
        form.KryptonButton13.PerformClick()
        Pump()
        Assert.Null(Ini("set.ini", "JumpList", "Item1Name"))
        Assert.Equal("-", form.lblJump1.Text)
        Assert.Empty(form.MYjumplist.Categories.Single().Links)
        form.Close()
    End Sub
End Class
