Imports Gold_EasyStart

''' <summary>Tab 1: the item editor.</summary>
Public Class EditorTests

    Private Function Editor() As Form1
        Dim form As Form1 = Start()
        form.XtraTabControl1.SelectedTabPageIndex = 1
        Pump()
        Return form
    End Function

    <Fact>
    Public Sub ListsAllItemsAndLoadsTheChosenOne()
        FreshItems()
        Dim form As Form1 = Editor()
        Assert.Equal({"Alfa", "Beta hra", "Gama", "Delta"}, form.lbEditorÚprava.Items.Cast(Of String))
        Assert.Equal("4", Ini("set.ini", "Stat", "items"))

        form.lbEditorÚprava.SelectedItem = "Alfa"
        Pump()
        Assert.Equal("Alfa", form.tbNázev.Text)
        Assert.EndsWith("targets/alfa.sh", form.tbCíl.Text)
        Assert.EndsWith("pics/a1.png", form.tbObrázek1.Text)
        Assert.Equal(200, form.pbTest1.Image.Height)
        Assert.Equal({"První", "Akce", "Pozor"}, {form.tbDlouhýPopis.Text, form.tbPopisek.Text, form.tbZpráva.Text})
        Assert.Equal("Spuštěno 3x; 2:05", form.lblStarts.Text)
        Assert.False(form.lblCilNeexistuje.Visible)
        Assert.False(form.btnEditUlož.Enabled)

        form.lbEditorÚprava.SelectedItem = "Delta"
        Pump()
        Assert.True(form.lblCilNeexistuje.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub NewItemWithAShortcutIsSavedRegisteredAndCancelReloads()
        FreshItems()
        Dim form As Form1 = Editor()
        form.btnNovyZaznam.PerformClick()
        form.tbNázev.Text = "Nová hra"
        Pump()
        Assert.True(form.btnEditUlož.Enabled)
        Assert.False(form.lbEditorÚprava.Enabled)
        Drop(form.tbCíl, Shortcut(Path.Combine(Folder, "targets", "nova.lnk"), Script("nova.sh")))
        form.tbPopisek.Text = "Nová"
        form.btnEditUlož.PerformClick()
        Pump()
        Assert.Equal({"Uloženo"}, Messages)
        Assert.Equal(Path.Combine(Folder, "shortcut", "nova.lnk"), Ini("data7.ini", "Nová hra", "Path").Replace("\", "/"))
        Assert.True(File.Exists(Path.Combine(Folder, "shortcut", "nova.lnk")))
        Assert.Equal("Nová hra", Ini("data7.ini", "AllItems", "ai5"))
        Assert.Equal("5", Ini("set.ini", "Stat", "items"))
        Assert.Contains("Nová hra", form.lbEditorÚprava.Items.Cast(Of String))

        form.tbPopisek.Text = "Změna"
        Pump()
        Assert.True(form.btnZrusitZmeny.Enabled)
        form.btnZrusitZmeny.PerformClick()
        Pump()
        Assert.Equal("Nová", form.tbPopisek.Text)
        Assert.False(form.btnEditUlož.Enabled)

        ' Saved again beside the gap that deleting Alfa leaves in ai1, Gama stays once, in ai3.
        Call New workIni.IniReader(Path.Combine(Folder, "data7.ini")).DeleteKey("AllItems", "ai1")
        form.XtraTabControl1.SelectedTabPageIndex = 0
        form.XtraTabControl1.SelectedTabPageIndex = 1
        Pump()
        form.lbEditorÚprava.SelectedItem = "Gama"
        form.tbCíl.Text = Script("gama.sh")
        Pump()
        form.btnEditUlož.PerformClick()
        Pump()
        Assert.Null(Ini("data7.ini", "AllItems", "ai1"))
        Assert.Equal({"Beta hra", "Gama", "Delta", "Nová hra"}, form.lbEditorÚprava.Items.Cast(Of String))
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveRefusesAMissingTargetAWrongPictureAndAnEmptyName()
        FreshItems()
        Dim form As Form1 = Editor()
        form.btnNovyZaznam.PerformClick()
        form.tbNázev.Text = "Chybná"
        form.tbCíl.Text = Path.Combine(Folder, "targets", "chybí.sh")
        form.tbObrázek1.Text = " "
        form.btnEditUlož.PerformClick()
        Pump()
        Assert.Equal(Color.LavenderBlush, form.tbCíl.StateCommon.Back.Color1)
        Assert.Equal(Color.LavenderBlush, form.tbObrázek1.StateCommon.Back.Color1)
        Assert.Equal(Color.White, form.tbObrázek2.StateCommon.Back.Color1)

        form.tbNázev.Text = ""
        form.tbCíl.Text = Script("nova.sh")
        form.btnEditUlož.PerformClick()
        Pump()
        Assert.Equal(Color.LavenderBlush, form.tbNázev.StateCommon.Back.Color1)
        Assert.Equal(Color.White, form.tbCíl.StateCommon.Back.Color1)
        Assert.Equal({"Některé ze vstupních údajů nejsou správné", "Některé ze vstupních údajů nejsou správné"}, Messages)
        Assert.Null(Ini("data7.ini", "Chybná", "Path"))
        Assert.Null(Ini("data7.ini", "AllItems", "ai5"))
        form.Close()
    End Sub

    ''' <summary>Puts the PNG file on the X clipboard as another program does.</summary>
    Private Sub ToClipboard(file As String)
        Process.Start("xclip", "-selection clipboard -t image/png -i " & file).WaitForExit()
    End Sub

    <Fact>
    Public Sub PicturesNeedANameAndAClipboardImageOrComeFromADroppedFile()
        FreshItems()
        Dim form As Form1 = Editor()
        ' Text copied in the program itself: the program holds the clipboard and answers xclip.
        Clipboard.SetText("Gama")
        form.KryptonButton7.PerformClick()
        form.lbEditorÚprava.SelectedItem = "Gama"
        Pump()
        form.KryptonButton5.PerformClick()
        Assert.Equal({"Nejprve zadejte název položky nebo vyberze již vytvořenou položku ze seznamu", "Schránka neobsahuje obrázek"}, Messages)

        ' Picture 2 keeps off picture 1's file, which Windows holds locked while it is shown.
        Dim thumbnails As String = Path.Combine(Folder, "thumbnails")
        Picture(Path.Combine(Folder, "pics", "wide.png"), 884, 500)
        ToClipboard(Path.Combine(Folder, "pics", "wide.png"))
        form.KryptonButton7.PerformClick()
        Picture(Path.Combine(Folder, "pics", "tall.png"), 221, 300)
        ToClipboard(Path.Combine(Folder, "pics", "tall.png"))
        form.KryptonButton5.PerformClick()
        Assert.Equal({Path.Combine(thumbnails, "Gama1.jpg"), Path.Combine(thumbnails, "Gama11.jpg")}, {form.tbObrázek1.Text, form.tbObrázek2.Text})
        Assert.Equal({New Size(442, 250), New Size(442, 600)}, {form.pbTest1.Image.Size, form.pbTest2.Image.Size})
        Assert.Equal({New Size(442, 250), New Size(442, 600)}, {Image.FromFile(form.tbObrázek1.Text).Size, Image.FromFile(form.tbObrázek2.Text).Size})
        Assert.Equal(2, Messages.Count)

        Drop(form.tbObrázek1, Path.Combine(Folder, "pics", "a2.png"))
        Assert.Equal(Path.Combine(Folder, "pics", "a2.png"), form.tbObrázek1.Text)
        Assert.Equal(300, form.pbTest1.Image.Height)
        form.Close()
    End Sub

    <Fact>
    Public Sub PlacementPutsTheChosenItemIntoASectionSlot()
        FreshItems()
        Dim form As Form1 = Editor()
        form.KryptonButton8.PerformClick()
        form.numSekce.Value = 2
        Assert.Contains("1: Gama", form.lblNáhledSekce.Text)
        form.lbEditorÚprava.SelectedItem = "Alfa"
        form.numPoložka.Value = 3
        form.KryptonButton8.PerformClick()
        Pump()
        Assert.Equal({"Nevybrali jste žádnou položku na umístění", "Položka umístěna na zvolenou pozici"}, Messages)
        Assert.Equal("Alfa", Ini("data7.ini", "ItemsSection2", "Item3"))
        Assert.Contains("3: Alfa", form.lblNáhledSekce.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ImageSearchForTheItemOpensTab3()
        FreshItems("set.ini", "[SearchImage]" & vbLf & "def=http://obrazky.example/?q=*GES*" & vbLf)
        Dim form As Form1 = Editor()
        form.lbEditorÚprava.SelectedItem = "Alfa"
        Pump()
        form.KryptonButton23.PerformClick()
        Pump()
        Assert.Equal(3, form.XtraTabControl1.SelectedTabPageIndex)
        Assert.Equal("Alfa", form.tbSearchitem.Text)
        Assert.Empty(Messages)
        form.Close()
    End Sub
End Class
