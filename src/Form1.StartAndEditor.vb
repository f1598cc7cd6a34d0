Imports System.IO
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'pro aplikaci
    ''' <summary>
    ''' StartPoložky handles "Standard", which closes the form after the start, and "Minimalize",
    ''' which only minimizes it.
    ''' </summary>
    Dim TypStartu As String 'pro připadné buduší rozšíření možností jak spouštět položku

    ''' <summary>
    ''' Section buttons 1 to 10 show the logos of sections zvolenáSekceOd+0 to +9. With
    ''' zvolenáSekceOd = 3, btnS1 reads si3 and loads gesLogo&lt;n&gt;.png, where n defaults to 0.
    ''' Each load has its own Try, so a missing file leaves only that button without an image.
    ''' </summary>
    Sub LoadImagesForSections()
        Try 'načítání obrázků logo
            btnS1.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 0), 0) & ".png")
        Catch ex As Exception
            btnS1.Values.Image = Nothing
        End Try
        Try
            btnS2.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 1), 0) & ".png")
        Catch ex As Exception
            btnS2.Values.Image = Nothing
        End Try
        Try
            btnS3.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 2), 0) & ".png")
        Catch ex As Exception
            btnS3.Values.Image = Nothing
        End Try
        Try
            btnS4.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 3), 0) & ".png")
        Catch ex As Exception
            btnS4.Values.Image = Nothing
        End Try
        Try
            btnS5.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 4), 0) & ".png")
        Catch ex As Exception
            btnS5.Values.Image = Nothing
        End Try
        Try
            btnS6.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 5), 0) & ".png")
        Catch ex As Exception
            btnS6.Values.Image = Nothing
        End Try
        Try
            btnS7.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 6), 0) & ".png")
        Catch ex As Exception
            btnS7.Values.Image = Nothing
        End Try
        Try
            btnS8.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 7), 0) & ".png")
        Catch ex As Exception
            btnS8.Values.Image = Nothing
        End Try
        Try
            btnS9.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 8), 0) & ".png")
        Catch ex As Exception
            btnS9.Values.Image = Nothing
        End Try
        Try
            btnS10.Values.Image = Image.FromFile((apppath + "/logoSec/gesLogo") & ini7.ReadInteger("SectionImages", "si" & (zvolenáSekceOd + 9), 0) & ".png")
        Catch ex As Exception
            btnS10.Values.Image = Nothing
        End Try
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        'snažíme se spustit daný program
        TypStartu = "Standard"
        StartPoložky()
    End Sub
    Public Sub StartPoložky() 'začátek spouštění položky
        Dim exist As Boolean = False 'existence cíle
        Dim shortcut As String = ini7.ReadString(zvolenápoložka, "Path", "error") 'test existence zástupce
        Try
            ' Only the last four characters of Path decide whether the target is a shortcut. A
            ' Path shorter than four characters throws here, and the form closes. A missing key
            ' returns "error", which gives "rror", so it takes the plain-file branch.
            shortcut = shortcut.Substring(shortcut.Length - 4, 4)
        Catch ex As Exception
            MsgBox("Interní chyba. Program bude ukončen")
            Me.Close()
            Exit Sub
        End Try
        If shortcut = ".lnk" Then 'vstup je v rámci spouštění zástupce
            If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(zvolenápoložka, "Path", ""))) = True Then
                exist = True
            Else
                MsgBox("Položku nelze spustit: Cíl ze zástupce nenalezen", MsgBoxStyle.Critical)
                Exit Sub
            End If
        Else
            If My.Computer.FileSystem.FileExists(ini7.ReadString(zvolenápoložka, "Path", "")) = True Then
                exist = True
            Else
                exist = False
            End If
        End If

        If exist = True Then 'cíl byl nalezen
            ' The first call with a non-empty Message and message = "nezobrazeno" only shows the
            ' panel and returns. KryptonButton3 sets "potvrzeno" and calls StartPoložky again to
            ' carry on with the start.
            If ini7.ReadString(zvolenápoložka, "Message", "") <> "" And message = "nezobrazeno" Then 'má být zobrazena hláška 
                rtboxMess.Text = ini7.ReadString(zvolenápoložka, "Message", "")
                panZpráva.Visible = True 'zobrazení hlášky
            ElseIf message = "potvrzeno" Or ini7.ReadString(zvolenápoložka, "Message", "") = "" Then 'nemá být zobrazena hláška nebo byla potvrzena

                'pokud je nastaven standardní spouštění, tak se ukonči tato instance
                If TypStartu = "Standard" Then
                    ' The form is hidden before the start. If the start fails, it is shown again
                    ' in the Catch.
                    Me.Hide()
                ElseIf TypStartu = "Minimalize" Then
                    Me.WindowState = FormWindowState.Minimized
                End If
                createTop10() 'sort hodnot v ini

                'spuštění GesQ
                Try
                    ' The flag is written before Process.Start, so it is already set when
                    ' GesQRun.exe begins.
                    ini.Write("GesQRun", "msg", "ok")
                    ' Spaces become "+M" so the item name reaches GesQRun.exe as one argument: "My
                    ' Game" becomes "My+MGame". The field itself keeps the plain name.
                    Dim argument As String = zvolenápoložka.Replace(" ", "+M")
                    ' apppath is joined without a separator here, so it has to end with one.
                    Process.Start((apppath & "GesQRun.exe"), argument) 'zvolená aplikace je spuštěna
                    If TypStartu = "Standard" Then
                        Me.Close()
                    End If
                Catch ex As Exception ' Pokud neexistuje položka nebo jiná chyba
                    Me.Show()
                    MsgBox("Vyskytla se chyba př spouštění cíle zvolené položky: " & ex.Message)
                    Exit Sub
                End Try
            End If
        Else
            ' The header still holds the default title, which means no item has been chosen yet.
            If lblNázev.Text = "Gold! EasyStart" Then
                MsgBox("Nejprve vyberte položku, kterou chcete spustit", MsgBoxStyle.Information)
            Else
                MsgBox("Položku nelze spustit: Cílový soubor nenalezen", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the top-ten list from the click counts. Each of AllItems ai1 to ai1000 becomes its
    ''' score padded to ten digits followed by its name, so a plain string sort orders by score.
    ''' For example, score 7 for "Doom" gives "0000000007Doom" and score 1042 gives
    ''' "0000001042Doom". After the sort and reverse the highest score comes first, and items with
    ''' equal scores come out in descending name order.
    ''' </summary>
    Public Sub createTop10() 'plní INI údajem ve kterém je obsažena posložnost od nejvyse do nejnižší.
        Dim NewArray(999) As String
        Dim text As String
        Dim číslo As Integer
        Dim vložit As String

        Dim FirstArray(9) As String 'první pole s hodnotami

        Dim i As Integer = 0
        Do 'cyklus naplňující druhé pole položkami
            text = ini7.ReadString("AllItems", "ai" & (i + 1), "")
            číslo = ini7.ReadInteger(text, "score", 0) 'počet kliknutí
            Select Case číslo 'umístění čísla před text pro jeho třídění
                Case 0 To 9
                    vložit = "00"
                Case 10 To 99
                    vložit = "0"
                Case Else
                    vložit = ""
            End Select
            text = (vložit & číslo).PadLeft(10, "0"c) & text
            NewArray(i) = text 'naplnění druhého pole daným textem
            i = i + 1
        Loop Until i > 999 'open end cyklu

        ' Array.Sort places Nothing before any string, so the sort is well defined even for unset
        ' entries.
        Array.Sort(NewArray) 'druhé pole se setřídí
        Array.Reverse(NewArray) 'druhé pole se reverzuje, má opak od nejmenší k největší hodnotě
        i = 0
        Do
            text = NewArray(i)
            ' This strips the ten-digit prefix, so "0000000042Doom" is written back as "Doom".
            ' Empty slots become "0000000000" and sort to the end, so they only reach ts0 to ts9
            ' when fewer than ten items exist.
            text = text.Remove(0, 10)
            ini7.Write("TopScore", "ts" & i, text)
            i = i + 1
        Loop Until i > 9
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click 'potvrzeni zprávy při spuštění
        message = "potvrzeno"
        panZpráva.Visible = False
        StartPoložky()
    End Sub

    Private Sub btnMinStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinStart.Click
        ' A minimized start needs aktivováno to be non-zero. Otherwise only the activation state
        ' is shown.
        If aktivováno = 0 Then
            NeaktivovánoZobrazitStav()
        Else
            TypStartu = "Minimalize"
            StartPoložky()
        End If
    End Sub

    Private Sub lbEditorÚprava_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbEditorÚprava.SelectedIndexChanged
        ' The flag stays True while the list fills the fields, so the picture TextChanged handlers
        ' do not switch the editor into edit mode.
        načítáníPoložky = True 'proces pro vyhnutí se chybě při samočinném načítání
        tbNázev.Text = lbEditorÚprava.SelectedItem
        ' Assigning the same text does not raise TextChanged, so the explicit call makes sure the
        ' item is reloaded even then.
        tbNázev_TextChanged(Nothing, Nothing)
        načítáníPoložky = False
    End Sub

    Private Sub tbNázev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNázev.TextChanged 'načtení údajů + převzatí obrázků z ini do PictureBox
        tbCíl.Text = ini7.ReadString(tbNázev.Text, "Path", "")
        tbObrázek1.Text = ini7.ReadString(tbNázev.Text, "Image1", "")
        tbObrázek2.Text = ini7.ReadString(tbNázev.Text, "Image2", "")
        tbDlouhýPopis.Text = ini7.ReadString(tbNázev.Text, "Description", "")
        tbPopisek.Text = ini7.ReadString(tbNázev.Text, "Label", "")
        tbZpráva.Text = ini7.ReadString(tbNázev.Text, "Message", "")
        'pokud je žádaný čas z nějakého důvodu přes 60 sekund, budou všechny dostupné sekundy převedeny na minuty
        Dim time As String
        ' TimePlay is stored in seconds. 125 s shows as "2:05", and minutes are not capped, so
        ' 3725 s shows as "62:05".
        Dim onlytime As Integer = ini7.ReadInteger(tbNázev.Text, "TimePlay", 0)
        Dim minusend(1) As Integer
        minusend(0) = Int(onlytime / 60)
        minusend(1) = onlytime - 60 * minusend(0)
        If minusend(1) < 10 Then
            time = minusend(0) & ":0" & minusend(1)
        Else
            time = minusend(0) & ":" & minusend(1)
        End If
        lblTimePlay.Text = time
        lblStarts.Text = "Spuštěno " & ini7.ReadInteger(tbNázev.Text, "Score", 0) & "x; " & time
        ' The selection is cleared first. Otherwise a TitleName that is not in the list would
        ' leave the previous item's window name selected.
        cbNázevOkna.SelectedIndex = -1
        cbNázevOkna.SelectedItem = ini7.ReadString(tbNázev.Text, "TitleName", "")
        If My.Computer.FileSystem.FileExists(getShortcutPath(tbCíl.Text)) = False Then
            ' When gspExist is "nolnk", the missing-target label stays hidden even if no file is
            ' found.
            If gspExist = "nolnk" Then lblCilNeexistuje.Visible = False Else lblCilNeexistuje.Visible = True
        Else
            lblCilNeexistuje.Visible = False
        End If
        ' The flag is set again from the data here. A name with no Path key counts as a new record
        ' and opens edit mode: the list is locked and Save and Cancel are enabled.
        If ini7.ReadString(tbNázev.Text, "Path", "MSG_NovýZáznam") = "MSG_NovýZáznam" Then načítáníPoložky = False Else načítáníPoložky = True
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnZrusitZmeny.Enabled = True
            btnEditUlož.Enabled = True
        Else
            lbEditorÚprava.Enabled = True
            btnZrusitZmeny.Enabled = False
            btnEditUlož.Enabled = False
        End If
    End Sub

    Private Sub tbObrázek1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbObrázek1.TextChanged
        Try
            pbTest1.Image = System.Drawing.Image.FromFile(tbObrázek1.Text)
        Catch ex As Exception
            ' A single space leaves the text and the picture as they are. Any other unreadable
            ' path clears the text and shows the placeholder. Clearing raises this handler once
            ' more, but "" fails the same way and is already empty, so it does not loop.
            If tbObrázek1.Text = " " Then Exit Try
            tbObrázek1.Text = ""
            pbTest1.Image = My.Resources.IMG_NoIkon_5
        End Try
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnZrusitZmeny.Enabled = True
            btnEditUlož.Enabled = True
        End If
    End Sub
    Private Sub tbObrázek2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbObrázek2.TextChanged
        Try
            pbTest2.Image = System.Drawing.Image.FromFile(tbObrázek2.Text)
        Catch ex As Exception
            If tbObrázek2.Text = " " Then Exit Try
            tbObrázek2.Text = ""
            pbTest2.Image = My.Resources.IMG_NoIkon_5
        End Try
        If načítáníPoložky = False Then
            lbEditorÚprava.Enabled = False
            btnZrusitZmeny.Enabled = True
            btnEditUlož.Enabled = True
        End If
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        If tbNázev.Text = "" Then
            KryptonMessageBox.Show("Nejprve zadejte název položky nebo vyberze již vytvořenou položku ze seznamu", Me.Text,
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If My.Computer.Clipboard.ContainsImage Then
                My.Computer.FileSystem.CreateDirectory(apppath + "thumbnails")
                Dim img As Image 'převzetí obrázku
                img = My.Computer.Clipboard.GetImage
                pbTest1.Image = img

                'určení velikosti
                Dim bit As Image = pbTest1.Image
                ' The thumbnail width is fixed at 442 and the height keeps the aspect ratio. An
                ' 884×500 image gives a ratio of 1.768 and becomes 442×250.
                Dim pomer As Single = img.Width / img.Height
                pbTest1.Image = New Bitmap(bit, 442, CInt(442 / pomer))
                Dim chyba As Boolean = False

                ' The save tries <name>1.jpg, then <name>11.jpg, then <name>21.jpg. The first name
                ' that saves goes into tbObrázek1, and its TextChanged reloads the preview from
                ' the file.
                Try 'uložení obrázku
                    pbTest1.Image.Save(apppath & "thumbnails/" & tbNázev.Text & "1.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                    tbObrázek1.Text = apppath & "thumbnails/" & tbNázev.Text & "1.jpg"
                Catch ex As Exception
                    Try
                        pbTest1.Image.Save(apppath & "thumbnails/" & tbNázev.Text & "11.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                        tbObrázek1.Text = apppath & "thumbnails/" & tbNázev.Text & "11.jpg"
                    Catch ex2 As Exception
                        Try 'ošetření chyby při nemožnosti uložit
                            pbTest1.Image.Save(apppath & "thumbnails/" & tbNázev.Text & "21.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                            tbObrázek1.Text = apppath & "thumbnails/" & tbNázev.Text & "21.jpg"
                        Catch ex3 As Exception
                            chyba = True
                        End Try
                    End Try
                End Try
                ' The placeholder is shown only when all three names fail.
                If chyba = True Then
                    pbTest1.Image = My.Resources.IMG_NoIkon_5
                    KryptonMessageBox.Show("Vyskytla se chyba při získávání obrázku ze schránky.", Me.Text,
                          MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                KryptonMessageBox.Show("Schránka neobsahuje obrázek", Me.Text,
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' A pasted image counts as an edit unless an item is being loaded.
            If načítáníPoložky = False Then
                lbEditorÚprava.Enabled = False
                btnZrusitZmeny.Enabled = True
                btnEditUlož.Enabled = True
            End If
        End If
    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub KryptonButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        If tbNázev.Text = "" Then
            KryptonMessageBox.Show("Nejprve zadejte název položky nebo vyberze již vytvořenou položku ze seznamu", Me.Text,
                          MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If My.Computer.Clipboard.ContainsImage Then
                My.Computer.FileSystem.CreateDirectory(apppath + "thumbnails")
                Dim img As Image 'převzetí obrázku
                img = My.Computer.Clipboard.GetImage
                pbTest2.Image = img

                'určení velikosti
                Dim bit As Image = pbTest2.Image
                ' Same sizing as the first thumbnail: the width is 442 and the height follows the
                ' aspect ratio.
                Dim pomer As Single = img.Width / img.Height
                pbTest2.Image = New Bitmap(bit, 442, CInt(442 / pomer))
                Dim chyba As Boolean = False

                ' Same three-name fallback as the first thumbnail, written into tbObrázek2. The
                ' first name fails while it is the first thumbnail's file, as Windows keeps it locked.
                Try 'uložení obrázku
                    If tbObrázek1.Text = apppath & "thumbnails/" & tbNázev.Text & "1.jpg" Then Throw New IO.IOException()
                    pbTest2.Image.Save(apppath & "thumbnails/" & tbNázev.Text & "1.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                    tbObrázek2.Text = apppath & "thumbnails/" & tbNázev.Text & "1.jpg"
                Catch ex As Exception
                    Try
                        pbTest2.Image.Save(apppath & "thumbnails/" & tbNázev.Text & "11.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                        tbObrázek2.Text = apppath & "thumbnails/" & tbNázev.Text & "11.jpg"
                    Catch ex2 As Exception
                        Try 'ošetření chyby při nemožnosti uložit
                            pbTest2.Image.Save(apppath & "thumbnails/" & tbNázev.Text & "21.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                            tbObrázek2.Text = apppath & "thumbnails/" & tbNázev.Text & "21.jpg"
                        Catch ex3 As Exception
                            chyba = True
                        End Try
                    End Try
                End Try
                If chyba = True Then
                    pbTest2.Image = My.Resources.IMG_NoIkon_5
                    KryptonMessageBox.Show("Vyskytla se chyba při získávání obrázku ze schránky.", Me.Text,
                          MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                KryptonMessageBox.Show("Schránka neobsahuje obrázek", Me.Text,
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If načítáníPoložky = False Then
                lbEditorÚprava.Enabled = False
                btnZrusitZmeny.Enabled = True
                btnEditUlož.Enabled = True
            End If
        End If
    End Sub
    Private Sub tbDlouhýPopis_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbDlouhýPopis.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A Backspace is queued behind Enter, so the line break that Enter inserts is removed
            ' and the description stays on one line.
            My.Computer.Keyboard.SendKeys("{BACKSPACE}")
        End If
    End Sub
End Class
