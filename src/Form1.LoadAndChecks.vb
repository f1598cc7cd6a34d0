Imports System
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports Microsoft.WindowsAPICodePack
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell

Imports Gold_EasyStart.workIni
Imports Gold_EasyStart.textencryption
Imports Gold_EasyStart.workImage
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D


Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public netverze As String 'Globální prom prokontrolu aktualizací
    Public MYjumplist As JumpList

#Region "Deklarace prom"
    Dim gspExist As String 'Starovávací program
#End Region

    ''' <summary>
    ''' The target of a Windows shortcut (.lnk), with gspExist set to ""; any other path comes back
    ''' as it is, with gspExist set to "nolnk". An unreadable shortcut gives "".
    ''' </summary>
    Function getShortcutPath(ByVal path As String) As String
        If Not path.EndsWith(".lnk", StringComparison.OrdinalIgnoreCase) Then
            gspExist = "nolnk"
            Return path
        End If
        gspExist = ""
        Return ShortcutTarget(path)
    End Function

#Region "JumpList"
    Sub NáhledJumplistu()
        btnJump1.Visible = False
        btnJump2.Visible = False
        btnJump3.Visible = False
        btnJump4.Visible = False
        btnJump5.Visible = False
        btnJump6.Visible = False
        btnJump7.Visible = False
        btnJump8.Visible = False
        btnJump9.Visible = False
        btnJump10.Visible = False

        Dim sr As String = ini.ReadString("JumpList", "Item1Name", "-")
        lblJump1.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump1.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item2Name", "-")
        lblJump2.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump2.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item3Name", "-")
        lblJump3.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump3.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item4Name", "-")
        lblJump4.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump4.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item5Name", "-")
        lblJump5.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump5.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item6Name", "-")
        lblJump6.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump6.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item7Name", "-")
        lblJump7.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump7.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item8Name", "-")
        lblJump8.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump8.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item9Name", "-")
        lblJump9.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump9.Visible = True
        End If
        sr = ini.ReadString("JumpList", "Item10Name", "-")
        lblJump10.Text = sr
        If Not My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(sr, "Path", ""))) Then
            If gspExist <> "nolnk" Then btnJump10.Visible = True
        End If
    End Sub
#End Region

#Region "Kontrola aktualizace"
    Sub KontrolaAktualizace()
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            My.Computer.Network.DownloadFile("http://program-updates.example/aktual/verges.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 99999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")

            'Zkontrolovat stránku
            Try
                FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
                netverze = LineInput(1)
                FileClose(1)
            Catch ex As Exception
                FileClose(1)
                netverze = "0.01" 'V případě chyby připojení k.internetu
            End Try



        Catch ex As Exception 'V případě chyby připojení k.internetu
            netverze = "0.01"
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch
            End Try
        End Try
    End Sub
#End Region
    Sub KontrolaAktivace()
        Dim newereN As String = ini.ReadString("Activate", "Key", "0100-1000-0000-1111")
        Try
            newereN = newereN.Replace("-", "")
            newereN = Int(newereN.Remove(0, 2)) / Int(newereN.Substring(0, 2))
            If newereN.Length = 11 Then
                newereN = "0" & newereN
            ElseIf newereN.Length = 10 Then
                newereN = "00" & newereN
            ElseIf newereN.Length = 9 Then
                newereN = "000" & newereN
            End If

            newereN = newereN.Substring(8, 4)
            If newereN = oznaceniprogramu Or newereN = "9999" Then
                aktivováno = 1                'Aktivováno
            Else
                aktivováno = 0 'Neaktivováno
            End If
        Catch
            aktivováno = 0
        End Try
    End Sub

    Private Sub bgwAktualizace_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwAktualizace.DoWork
        KontrolaAktivace()
        KontrolaAktualizace()
        ' The jump list and its labels belong to the window's thread, so this part runs there.
        Me.Invoke(Sub()
            Try
                MYjumplist = JumpList.CreateJumpList
                MYjumplist.ClearAllUserTasks()
                zápisJumplistu()
                lblJumpMess2.Visible = False
                lblJumpMess.Visible = False
            Catch ex As Exception
                lblJumpMessEx.Text = ex.Message
                lblJumpMess2.Visible = True
                lblJumpMess.Visible = True
            End Try
        End Sub)
    End Sub
    'Další kroky po kontrole aktivace
    Sub FinKontrolaAktivace()
        If aktivováno = 1 Then
            SlideAktivace.Images.Add(My.Resources.Gen_ok_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
        Else
            SlideAktivace.Images.Add(My.Resources.Gen_ko_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
        End If


        timStavProgramu.Enabled = True

        'btnVyřešit
        Dim levi As Boolean = False
        If Aktualizovat = 1 Then levi = True
        If aktivováno = 0 Then
            levi = True
            KryptonButton6.Enabled = True
            tbActOverMail.Enabled = True
            tbActOverKlic.Enabled = True
        End If
        If levi Then
            btnVyřešit.Enabled = True
            If XtraTabControl1.SelectedTabPageIndex <> 7 Then panStavProgramu.Visible = True
        End If
    End Sub

    Private Sub bgwAktualizace_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAktualizace.RunWorkerCompleted
        If netverze.Length > 10 Then 'V případě chyby stahování kontroly aktualizace
            netverze = "0.01"
            btnAktualizovat.Text = "Kontrolu nelze dokončit"
        ElseIf netverze = "0.01" Then
            btnAktualizovat.Text = "Kontrolu nelze dokončit"
        ElseIf Val(netverze) > Val(pcverze) Then
            Aktualizovat = 1
            SlideAktualizace.Images.Add(My.Resources.Gen_ko_2)
            SlideAktual_img.Images.Add(My.Resources.Gen_ko_2)
            btnAktualizovat.Text = "Novější verze uvolněna"
        ElseIf Val(netverze) <= Val(pcverze) Then
            Aktualizovat = 0
            SlideAktualizace.Images.Add(My.Resources.Gen_ok_2)
            SlideAktual_img.Images.Add(My.Resources.Gen_ok_2)
            btnAktualizovat.Text = "Program je aktuální"
        End If
        FinKontrolaAktivace()
    End Sub

    Private Sub timAktualizace_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timAktualizace.Tick
        Try
            timAktualizace.Enabled = False
            bgwAktualizace.RunWorkerAsync()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub timStavProgramu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStavProgramu.Tick
        timStavProgramu.Enabled = False
        SlideAktualizace.SlideNext()
        SlideAktiv_img.SlideNext()
        SlideAktivace.SlideNext()
        SlideAktual_img.SlideNext()
        If aktivováno = 0 Then
            btnAktOnline.Enabled = True
            btnUložitKlíč.Enabled = True
        End If
        If SlideAktiv_img.Images.Count = 3 Then
            SlideAktiv_img.Images.RemoveAt(2)

        End If


        If lblAktualizovat.Text = "Probíhá hledání nové verze" Then
            If btnAktualizovat.Text = "Novější verze uvolněna" Then
                lblAktualizovat.Text = btnAktualizovat.Text
                btnAktualizovat.Visible = True
                btnAktualizovat.Text = "Aktualizovat"

            ElseIf btnAktualizovat.Text = "Program je aktuální" Then
                btnAktualizovat.Visible = False
                lblAktualizovat.Text = "Program je aktuální"
            Else
                btnAktualizovat.Visible = False
                lblAktualizovat.Text = "Kontrolu nelze dokončit"

            End If
        End If
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Umístění okna
        Location = New Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150))

        If Me.Location.X < 0 Or Me.Location.X > My.Computer.Screen.WorkingArea.Width Or Me.Location.Y < 0 Or Me.Location.Y > My.Computer.Screen.WorkingArea.Height Then _
        Me.Location = New System.Drawing.Point(0, 0)

        'Velikost okna
        Me.Size = New Size(ini.ReadInteger("General", "SizX", Size.Width), ini.ReadInteger("General", "SizY", Size.Height))

        'Průhlednost okna
        Me.Opacity = ini.ReadInteger("General", "Opac", 100) / 100

        'Nastaveni nastroje
        chbOnTop.Checked = ini.ReadBoolean("General", "OnTop", False)
        chbOnTop_CheckedChanged(Nothing, Nothing)
        chbOnTask.Checked = ini.ReadBoolean("General", "OnTask", True)
        chbOnTask_CheckedChanged(Nothing, Nothing)
        chbGrEff.Checked = ini.ReadBoolean("General", "GrEff", True)
        setGraphicsEffects = chbGrEff.Checked


        'Vyhledavaci obrázky
        tbVyhledávač.Text = ini.ReadString("SearchImage", "def", "")

        'Animace
        If setGraphicsEffects = False Then
            SlideAktual_img.AnimationTime = 1
            SlideAktiv_img.AnimationTime = 1
            SlideAktualizace.AnimationTime = 1
            SlideAktivace.AnimationTime = 1
            imgSlide.AnimationTime = 1
        End If
        'Smazání adresaře lnotu ->>Odstranění historie skoků
        Try
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month)
            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            Dim myProcessInfo As New ProcessStartInfo()
            myProcessInfo.UseShellExecute = True
            myProcessInfo.WorkingDirectory = System.Environment.CurrentDirectory
            myProcessInfo.FileName = Application.ExecutablePath
            myProcessInfo.Verb = "runas"
            MinimumSize = New Size(0, 0)
            Size = MinimumSize
            Try
                Process.Start(myProcessInfo)
            Catch
            End Try
            Application.Exit()
            Exit Sub
        End Try


        'Smazání zbytečných ikon programu
        Dim mazatIc As Boolean = False
        Dim Tmp_i As Integer = 0
        Dim Inum As String

        While Tmp_i < 1000
            Inum = ini.ReadString("DelSectionIcons", "no" & Tmp_i, "exit99978")
            If Inum = "exit99978" Then Exit While

            Try
                My.Computer.FileSystem.DeleteFile(apppath & "logoSec\" & "gesLogo" & Inum & ".png")
                mazatIc = True
            Catch
            End Try
            Tmp_i += 1
        End While
        ini.DeleteSection("DelSectionIcons")

        If mazatIc = True Then ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Akce smazání ikon byla dokončena", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

        'Zobrazení stran
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
        'Přidání reklamních obrázků
        imgSlide.Images.Add(ResizeLogo(btnSTop.Values.Image, New Size(424, 260), Color.White))
        Try
            LayoutCorX.Value = ini.ReadInteger("Settings", "LayoutX", 0)
            LayoutCorY.Value = ini.ReadInteger("Settings", "LayoutY", 0)

            cbLayouts.Text = ini.ReadString("Settings", "Layout", "")
        Catch ex As Exception
        End Try
        Call LoadLayout()

    End Sub


    Sub LoadLayout()

        Dim hImage As Image
        Try
            StateCommon.Header.Back.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/Layout/" & ini.ReadString("Settings", "Layout", ""))

        Catch ex As Exception
            StateCommon.Header.Back.Image = Nothing
            StateCommon.Back.Image = Nothing
            KryptonPanel2.StateCommon.Image = Nothing
            Exit Sub
        End Try


        Dim bitmapOrigin As Bitmap
        Dim bitmapOrigin2 As Bitmap


        Dim vimageRect As New Rectangle(0, 0, 700, 350)


        ' Assign the source image to the bitmap image, for building the chopped image..
        hImage = StateCommon.Header.Back.Image


        ' Chop the right sized image from the original image.
        bitmapOrigin = New Bitmap(vimageRect.Width, vimageRect.Height)
        Using g As Graphics = Graphics.FromImage(bitmapOrigin)
            g.DrawImage(hImage, New Rectangle(0, 0, vimageRect.Width, vimageRect.Height), vimageRect, GraphicsUnit.Pixel)

            StateCommon.Back.Image = bitmapOrigin

        End Using

        ' Chop the right sized image from the original image.
        bitmapOrigin2 = New Bitmap(vimageRect.Width, vimageRect.Height)
        Using g As Graphics = Graphics.FromImage(bitmapOrigin2)
            g.DrawImage(hImage, New Rectangle(CInt(LayoutCorX.Value + 8), CInt(LayoutCorY.Value - 30), vimageRect.Width, vimageRect.Height), vimageRect, GraphicsUnit.Pixel)

            KryptonPanel2.StateCommon.Image = bitmapOrigin2

        End Using

    End Sub

    Private Sub ButtonSpecAny1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny1.Click
        'Skrytí zprávy o stavu programu
        panStavProgramu.Visible = False
    End Sub

    Private Sub btnVyřešit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVyřešit.Click
        panStavProgramu.Visible = False
        XtraTabControl1.SelectedTabPageIndex = 7 'Skok na stranu aktualizace a aktivace
    End Sub

End Class
