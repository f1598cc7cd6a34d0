' Runs the item editor, the section preview and placement, the section images, the jump-list slots
' and the search tab of Form1. Items live in ini7. Each item has its own section, named after the
' item, holding Path, Image1, Image2, Description, Label, Message and TitleName. AllItems lists
' the names under keys ai1 to ai999, and ItemsSection1 to ItemsSection10 hold placements by name
' under Item1 to Item10. Edits lock the item list until the user saves or cancels. Jump-list slots
' and the search template go into ini, and after each slot change the taskbar list is rebuilt with
' CreateJumpList, then ClearAllUserTasks, then zápisJumplistu.
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft.WindowsAPICodePack.Taskbar



Partial Public Class Form1
    Inherits KryptonForm

#Region "Editor položek - kód"

    ''' <summary>
    ''' Validates every field before saving. The target must exist, each image path must exist or be
    ''' empty, and the name must be non-empty. Each bad field turns LavenderBlush and clears tf, so
    ''' all bad fields are marked in one pass rather than stopping at the first.
    ''' </summary>
    Private Sub btnEditUlož_Click(sender As Object, e As EventArgs) Handles btnEditUlož.Click
        Dim tf As Boolean = True
        Dim cesta As String
        If My.Computer.FileSystem.FileExists(tbCíl.Text) Then
            tbCíl.StateCommon.Back.Color1 = Color.White

        Else
            tf = False
            tbCíl.StateCommon.Back.Color1 = Color.LavenderBlush
        End If
        If My.Computer.FileSystem.FileExists(tbObrázek1.Text) Or tbObrázek1.Text = "" Then
            tbObrázek1.StateCommon.Back.Color1 = Color.White
        Else
            tf = False
            tbObrázek1.StateCommon.Back.Color1 = Color.LavenderBlush
        End If
        If My.Computer.FileSystem.FileExists(tbObrázek2.Text) Or tbObrázek2.Text = "" Then
            tbObrázek2.StateCommon.Back.Color1 = Color.White
        Else
            tf = False
            tbObrázek2.StateCommon.Back.Color1 = Color.LavenderBlush
        End If
        If tbNázev.Text = "" Then
            tf = False
            tbNázev.StateCommon.Back.Color1 = Color.LavenderBlush
        Else
            tbNázev.StateCommon.Back.Color1 = Color.White
        End If
        If tf = True Then
            Try
                cesta = tbCíl.Text
                ' Takes the last four characters, so "C:\a\game.lnk" gives ".lnk". The comparison
                ' is case-sensitive. A path shorter than four characters makes Substring throw,
                ' and the empty Catch then skips the copy.
                cesta = cesta.Substring(cesta.Length - 4, 4)
                If cesta = ".lnk" Then
                    ' A .lnk target is copied into the shortcut folder under apppath, overwriting
                    ' any file of the same name. The text box is then pointed at the copy, so the
                    ' Path saved below refers to the copy, not the original.
                    My.Computer.FileSystem.CreateDirectory(apppath & "shortcut")
                    My.Computer.FileSystem.CopyFile(tbCíl.Text, apppath & "shortcut\" & My.Computer.FileSystem.GetName(tbCíl.Text), True)
                    tbCíl.Text = apppath & "shortcut\" & My.Computer.FileSystem.GetName(tbCíl.Text)
                End If

            Catch ex As Exception

            End Try
            ' The item name is the section name, so saving under an existing name overwrites that
            ' item's keys instead of adding a new item.
            ini7.Write(tbNázev.Text, "Path", tbCíl.Text)
            ini7.Write(tbNázev.Text, "Image1", tbObrázek1.Text)
            ini7.Write(tbNázev.Text, "Image2", tbObrázek2.Text)
            ini7.Write(tbNázev.Text, "Description", tbDlouhýPopis.Text)
            ini7.Write(tbNázev.Text, "Label", tbPopisek.Text)
            ini7.Write(tbNázev.Text, "Message", tbZpráva.Text)
            ini7.Write(tbNázev.Text, "TitleName", cbNázevOkna.Text)
            KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            lbEditorÚprava.Enabled = True

            ' Registers the name in AllItems unless it is already listed (the editor's list holds
            ' AllItems). A new name goes into the first empty slot from ai1 to ai999, so a slot
            ' freed by a delete is reused. Setting v to 999 makes Next end the loop.
            For v As Integer = 1 To 999
                Try
                    If ini7.ReadString("AllItems", "ai" & v, "") = tbNázev.Text Then
                        Exit For
                    Else
                        If ini7.ReadString("AllItems", "ai" & v, "") = "" And Not lbEditorÚprava.Items.Contains(tbNázev.Text) Then
                            ini7.Write("AllItems", "ai" & v, tbNázev.Text)
                            v = 999
                        End If
                    End If
                Catch ex As Exception
                    Exit For
                End Try
            Next


            ' Rebuilds the list from AllItems in slot order and skips empty slots. The Stat/items
            ' count is rewritten after each add, so it ends at the number of listed names. When no
            ' slot is filled it is not written at all and keeps its old value.
            lbEditorÚprava.Items.Clear()
            Dim en As Integer
            For en = 1 To 999
                Try
                    If ini7.ReadString("AllItems", "ai" & en, "") <> "" Then
                        lbEditorÚprava.Items.Add(ini7.ReadString("AllItems", "ai" & en, ""))
                        ini.Write("Stat", "items", lbEditorÚprava.Items.Count)
                    End If

                Catch ex As Exception
                    Exit For
                End Try
            Next
            lbEditorÚprava.SelectedItem = tbNázev.Text

        Else
            KryptonMessageBox.Show("Některé ze vstupních údajů nejsou správné", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If



    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel2.LinkClicked
        KryptonMessageBox.Show("Popis nesmí být rozdělený klávesou ENTER na více řádků", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>
    ''' Only clears the selection and the validation colours and resets the buttons. The field texts
    ''' are left as they are.
    ''' </summary>
    Private Sub btnNovyZaznam_Click(sender As Object, e As EventArgs) Handles btnNovyZaznam.Click
        lbEditorÚprava.SelectedIndex = -1
        tbCíl.StateCommon.Back.Color1 = Nothing
        tbObrázek1.StateCommon.Back.Color1 = Nothing
        tbObrázek2.StateCommon.Back.Color1 = Nothing
        lbEditorÚprava.Enabled = True
        btnEditUlož.Enabled = False
        btnZrusitZmeny.Enabled = False


    End Sub

    ''' <summary>
    ''' This is the edit lock shared with the other description boxes and the window-title combo.
    ''' Any change made while no item is being loaded (načítáníPoložky False) disables the list and
    ''' enables save and cancel. The user therefore cannot switch items with unsaved edits.
    ''' </summary>
    Private Sub tbPopisek_TextChanged(sender As Object, e As EventArgs) Handles tbPopisek.TextChanged
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnEditUlož.Enabled = True
            btnZrusitZmeny.Enabled = True
        End If
    End Sub

    Private Sub tbZpráva_TextChanged(sender As Object, e As EventArgs) Handles tbZpráva.TextChanged
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnEditUlož.Enabled = True
            btnZrusitZmeny.Enabled = True
        End If
    End Sub

    Private Sub tbDlouhýPopis_TextChanged(sender As Object, e As EventArgs) Handles tbDlouhýPopis.TextChanged
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnEditUlož.Enabled = True
            btnZrusitZmeny.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Re-runs the list's selection handler to reload the stored values of the selected item, which
    ''' discards the edits. It then restores the same idle state as btnNovyZaznam_Click.
    ''' </summary>
    Private Sub btnZrusitZmeny_Click(sender As Object, e As EventArgs) Handles btnZrusitZmeny.Click
        lbEditorÚprava_SelectedIndexChanged(Nothing, Nothing)
        tbCíl.StateCommon.Back.Color1 = Nothing
        tbObrázek1.StateCommon.Back.Color1 = Nothing
        tbObrázek2.StateCommon.Back.Color1 = Nothing
        lbEditorÚprava.Enabled = True
        btnEditUlož.Enabled = False
        btnZrusitZmeny.Enabled = False
    End Sub

    ''' <summary>
    ''' Lists slots 1 to 10 of the chosen section, and a missing slot shows "-". A name longer than
    ''' 16 characters is cut to 13 characters plus "...". For example, a 20-character name is shown
    ''' as 16 characters.
    ''' </summary>
    Private Sub numSekce_ValueChanged(sender As Object, e As EventArgs) Handles numSekce.ValueChanged

        lblNáhledSekce.Text = "Náhled sekce " & numSekce.Value & ": "

        For a = 1 To 10

            Dim polozka As String
            polozka = ini7.ReadString("ItemsSection" & numSekce.Value, "Item" & a, "-")
            If polozka.Length > 16 Then
                polozka = polozka.Substring(0, 13)
                polozka = polozka & "..."

            End If
            Try
                lblNáhledSekce.Text = lblNáhledSekce.Text & vbCrLf & a & ": " & polozka
            Catch ex As Exception
                Exit For
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Writes the selected item's name into the chosen section and slot, replacing whatever was
    ''' there, then rebuilds the preview.
    ''' </summary>
    Private Sub KryptonButton8_Click(sender As Object, e As EventArgs) Handles KryptonButton8.Click
        If lbEditorÚprava.SelectedItem = "" Then
            KryptonMessageBox.Show("Nevybrali jste žádnou položku na umístění", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            ini7.Write("ItemsSection" & numSekce.Value, "Item" & numPoložka.Value, lbEditorÚprava.SelectedItem)
            numSekce_ValueChanged(Nothing, Nothing)
            KryptonMessageBox.Show("Položka umístěna na zvolenou pozici", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception


        End Try


    End Sub

    ''' <summary>
    ''' Needs activation (aktivováno nonzero). Removes only the placement key; the item itself stays
    ''' in AllItems.
    ''' </summary>
    Private Sub KryptonButton9_Click(sender As Object, e As EventArgs) Handles KryptonButton9.Click
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
            Exit Sub
        End If
        ini7.DeleteKey("ItemsSection" & numSekce.Value, "Item" & numPoložka.Value)


        Try
            ' Moving the value up and back fires ValueChanged, which rebuilds the preview and
            ' leaves the section unchanged. If going up is rejected with an exception, the Catch
            ' moves down and back up instead.
            numSekce.Value = numSekce.Value + 1
            numSekce.Value = numSekce.Value - 1
        Catch ex As Exception
            numSekce.Value = numSekce.Value - 1
            numSekce.Value = numSekce.Value + 1
        End Try

    End Sub


    ''' <summary>
    ''' Removes an item everywhere: its AllItems slot, its own section and every placement of it.
    ''' Activation and a selected item are required, and the user must confirm.
    ''' </summary>
    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles KryptonButton10.Click
        Dim pccislo As Integer
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
            Exit Sub
        End If




        If lbEditorÚprava.SelectedItem = "" Then
            KryptonMessageBox.Show("Nejprve vyberte položku ze seznamu", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If KryptonMessageBox.Show("Opravdu chcete odstranit veškeré údaje o zvolené položce z tohoto programu?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()

            ' Finds the AllItems slot that holds the name. If none matches, pccislo keeps its
            ' default of 0.
            For a = 1 To 999
                Try
                    If ini7.ReadString("AllItems", "ai" & a, "") = lbEditorÚprava.SelectedItem Then
                        pccislo = a
                        Exit For
                    End If
                Catch ex As Exception
                    Exit For
                End Try
            Next


            ini7.DeleteSection(lbEditorÚprava.SelectedItem)

            ini7.DeleteKey("AllItems", "ai" & pccislo)


            ' Scans all ten sections and ten slots and deletes every key that refers to the item.
            ' An exception leaves only the inner loop, so the remaining sections are still
            ' checked.
            For b = 1 To 10
                For d = 1 To 10
                    Try
                        If ini7.ReadString("ItemsSection" & b, "Item" & d, "") = lbEditorÚprava.SelectedItem Then ini7.DeleteKey("ItemsSection" & b, "Item" & d)
                    Catch ex As Exception
                        Exit For
                    End Try

                Next

            Next
            ' Set before the tab refresh and the field reset, so that the text-change handlers do
            ' not lock the list as a side effect.
            načítáníPoložky = True

            XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
            tbNázev.Text = ""

            Me.Cursor = Cursors.Default
            KryptonMessageBox.Show("Položka smazána", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If


    End Sub

    ''' <summary>
    ''' Needs a selected section and a selected image entry above 99. It stores the image number
    ''' under the key "si" plus the section, then reloads the section's preview.
    ''' </summary>
    Private Sub KryptonButton11_Click(sender As Object, e As EventArgs) Handles KryptonButton11.Click
        If KryptonListBox3.SelectedItem <> "" And KryptonListBox2.SelectedItem > 99 Then
            ini7.Write("SectionImages", "si" & KryptonListBox3.SelectedItem, KryptonListBox2.SelectedItem)
            KryptonListBox3_SelectedIndexChanged(Nothing, Nothing)
            KryptonMessageBox.Show("Obrázek přiřazen k sekci", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            KryptonMessageBox.Show("Nevybrali jste sekci nebo obrázek", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub KryptonListBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KryptonListBox3.SelectedIndexChanged
        Try
            ' Builds the file name from the stored number, as gesLogo<number>.png in logoSec. A
            ' missing entry or file clears the preview instead of failing.
            KryptonCheckButton2.Values.Image = Image.FromFile(apppath & "logoSec/gesLogo" & ini7.ReadString("SectionImages", "si" & KryptonListBox3.SelectedItem, "") & ".png")
        Catch ex As Exception
            KryptonCheckButton2.Values.Image = Nothing
        End Try

    End Sub

    Private Sub KryptonListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KryptonListBox2.SelectedIndexChanged
        Try

            ' On failure the previous preview image stays shown.
            KryptonCheckButton1.Values.Image = Image.FromFile(apppath & "/logoSec/gesLogo" & KryptonListBox2.SelectedItem & ".png")
        Catch ex As Exception
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Requires OS version 6.1 or later and activation. Stores the selected item's name in the
    ''' chosen slot and refreshes the preview, then rebuilds the taskbar list. Errors from the
    ''' rebuild itself are swallowed by the inner Try, so only a failed write or preview shows the
    ''' error message.
    ''' </summary>
    Private Sub KryptonButton12_Click(sender As Object, e As EventArgs) Handles KryptonButton12.Click
        If New Version(My.Computer.Info.OSVersion) < New Version(6, 1) Then ' Windows 7
            KryptonMessageBox.Show("Tento systém nepodporuje vytváření jumplistů", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
            Exit Sub
        End If
        Try
            ini.Write("JumpList", "Item" & numUmístění.Value & "Name", lbJumplistItems.SelectedItem)
            NáhledJumplistu()
            Try
                MYjumplist = JumpList.CreateJumpList
                MYjumplist.ClearAllUserTasks()
                zápisJumplistu()
            Catch ex As Exception

            End Try


        Catch ex As Exception
            KryptonMessageBox.Show("Vyskytla se chyba při zapisování Jumplistu", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub KryptonButton13_Click(sender As Object, e As EventArgs) Handles KryptonButton13.Click
        ' Clears the slot, then rebuilds the preview and the taskbar list in the same order as
        ' KryptonButton12_Click.
        ini.DeleteKey("JumpList", "Item" & numUmístění.Value & "Name")
        NáhledJumplistu()
        Try
            MYjumplist = JumpList.CreateJumpList
            MYjumplist.ClearAllUserTasks()
            zápisJumplistu()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub lbJumplistItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbJumplistItems.SelectedIndexChanged
        ' gspExist is read after getShortcutPath runs. The value "nolnk" hides the missing-target
        ' warning even when no file exists.
        If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(lbJumplistItems.SelectedItem, "Path", ""))) = False Then
            If gspExist = "nolnk" Then
                lblNeexistuje2.Visible = False
            Else
                lblNeexistuje2.Visible = True
            End If
        Else
            lblNeexistuje2.Visible = False
        End If


    End Sub

    Private Sub lblJumpMess2_LinkClicked(sender As Object, e As EventArgs) Handles lblJumpMess2.LinkClicked
        ' Shows the full error text held in lblJumpMessEx.
        KryptonMessageBox.Show(lblJumpMessEx.Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

#Region "Vyhledávač"
    ''' <summary>
    ''' Loads the saved template. An empty template sends the user to the settings tab (index 5)
    ''' instead of searching. A template that does not form a valid URI shows "Chybná adresa".
    ''' </summary>
    Private Sub KryptonButton14_Click(sender As Object, e As EventArgs) Handles KryptonButton14.Click
        webAdressa.Text = ini.ReadString("SearchImage", "def", "")
        If webAdressa.Text = "" Then
            KryptonMessageBox.Show("Nejprve je nutné provést nastavení vyhledávače", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            XtraTabControl1.SelectedTabPageIndex = 5
            Exit Sub
        End If
        Try
            ' The saved address is a template. Every "*GES*" in it is replaced by the search text,
            ' URL-encoded.
            WebBrowser1.Url = New Uri(webAdressa.Text.Replace("*GES*", Uri.EscapeDataString(tbSearchitem.Text)))
        Catch ex As Exception
            KryptonMessageBox.Show("Chybná adresa", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub


    Private Sub KryptonButton16_Click(sender As Object, e As EventArgs) Handles KryptonButton16.Click
        ' Saves the template exactly as typed. The *GES* marker must already be in it for searches
        ' to insert the search text.
        ini.Write("SearchImage", "def", tbVyhledávač.Text)
        KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonButton17_Click(sender As Object, e As EventArgs) Handles KryptonButton17.Click

        ' Replaces the sample word with the *GES* marker, in the three casings shown only. Other
        ' mixed casings are left unchanged.
        tbVyhledávač.Text = tbVyhledávač.Text.Replace("Paprika", "*GES*")
        tbVyhledávač.Text = tbVyhledávač.Text.Replace("paprika", "*GES*")
        tbVyhledávač.Text = tbVyhledávač.Text.Replace("PAPRIKA", "*GES*")
        KryptonMessageBox.Show("Nahrazeno", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonButton18_Click(sender As Object, e As EventArgs) Handles KryptonButton18.Click
        ' Runs a search for a fixed term through the normal search path, then shows tab 3. When no
        ' template is set, KryptonButton14_Click first switches to tab 5, and this line then moves
        ' to tab 3.
        tbSearchitem.Text = "Kedlubna"
        KryptonButton14_Click(Nothing, Nothing)
        XtraTabControl1.SelectedTabPageIndex = 3
    End Sub


#End Region

    ''' <summary>
    ''' One handler serves all ten jump buttons and always reports a missing target.
    ''' </summary>
    Private Sub btnJump10_Click(sender As Object, e As EventArgs) Handles btnJump10.Click, btnJump9.Click, btnJump8.Click, btnJump7.Click, btnJump6.Click, btnJump5.Click, btnJump4.Click, btnJump3.Click, btnJump2.Click, btnJump1.Click
        KryptonMessageBox.Show("Cíl této položky neexistuje.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub cbNázevOkna_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbNázevOkna.SelectedIndexChanged
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnEditUlož.Enabled = True
            btnZrusitZmeny.Enabled = True
        End If
    End Sub

    Private Sub KryptonLinkLabel3_LinkClicked_1(sender As Object, e As EventArgs)
        KryptonMessageBox.Show("Pokud položka nezobrazuje čas hraní, v editoru položek jí musíte přiřadit název okna", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Opens the editor tab and runs its refresh before selecting zvolenápoložka, so the name is
    ''' already in the list when it is selected.
    ''' </summary>
    Private Sub KryptonButton4_Click(sender As Object, e As EventArgs) Handles KryptonButton4.Click
        XtraTabControl1.SelectedTabPageIndex = 1
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
        Me.Refresh()
        lbEditorÚprava.SelectedItem = zvolenápoložka
    End Sub

    Private Sub ButtonSpecAny2_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny2.Click
        ' Clearing the window title raises cbNázevOkna_SelectedIndexChanged when the index
        ' actually changes. Outside a load, that marks the item as edited.
        cbNázevOkna.SelectedIndex = -1
    End Sub

    Private Sub KryptonLinkLabel4_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel4.LinkClicked

        ' Shows the hidden group and outlines KryptonButton7 and KryptonButton5 in red.
        ' ButtonSpecAny3_Click only hides the group again.
        KryptonGroup14.Visible = True
        KryptonButton7.StateCommon.Border.Color1 = Color.Red
        KryptonButton5.StateCommon.Border.Color1 = Color.Red
    End Sub

    Private Sub ButtonSpecAny3_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny3.Click
        KryptonGroup14.Visible = False
    End Sub

    Private Sub KryptonButton19_Click(sender As Object, e As EventArgs) Handles KryptonButton19.Click
        ' Opens the page with the system's default handler for the URL. Any failure is shown with
        ' the exception message.
        Try
            Process.Start("http://www.starter-home.example/Gold%20EasyStart.html")


        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevří webovou stránku: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
