' Builds a Windows taskbar jump list from INI settings and handles two pieces of form UI.
' zápisJumplistu checks up to ten configured slots, turns each valid one into a link that starts
' GesQRun.exe from apppath with the item name as its argument, and commits the resulting category
' through MYjumplist. KryptonButton2_Click minimizes the form when aktivováno is not 0; at 0 it
' shows panStavProgramu and a message instead. Hiding that panel makes
' panStavProgramu_VisibleChanged step SlideAktivace and SlideAktualizace back one slide, unless
' vyvoláníNeaktivace is True.
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports system.drawing
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Shell.Interop
Imports Microsoft.WindowsAPICodePack.Taskbar


Partial Public Class Form1
	Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

  ''' <summary>
  ''' Each slot N does two lookups: key ItemNName in section JumpList of ini gives a name, and that
  ''' name is the section in ini7 whose Path key gives the target path. Slots are read in order 1 to
  ''' 10, and each passing slot adds one link to a single custom category.
  ''' </summary>
  Public Sub zápisJumplistu()
    ' One category object collects every link that passes, and it is handed to MYjumplist only
    ' after all ten slots have been tried.
    Dim MYCustomCategory As New JumpListCustomCategory("Připojené položky")

    Dim jlink1 As JumpListLink
    Dim jlink2 As JumpListLink
    Dim jlink3 As JumpListLink
    Dim jlink4 As JumpListLink
    Dim jlink5 As JumpListLink
    Dim jlink6 As JumpListLink
    Dim jlink7 As JumpListLink
    Dim jlink8 As JumpListLink
    Dim jlink9 As JumpListLink
    Dim jlink10 As JumpListLink
    ' Each slot has its own Try, so an exception from a lookup or a check in one slot skips only
    ' that slot and the remaining slots still run.
    Try
    ' A slot is skipped unless the path from getShortcutPath exists and gspExist is not "nolnk".
    ' VB's Or does not short-circuit, so getShortcutPath is still called when gspExist is "nolnk".
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item1Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    ' This second check tests the raw Path value itself. If ItemNName is missing, both lookups
    ' fall back to "", FileExists("") returns False, and the slot adds nothing.
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item1Name", ""), "Path", "")) Then
    ' The visible title set on the next line is the item name. Every link starts the same
    ' executable and differs only in its argument.
    jlink1 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink1.Title = ini.ReadString("JumpList", "Item1Name", "")
    ' The name is wrapped in double quotes so that a name with spaces reaches the executable as
    ' one argument. For example, My Notes becomes "My Notes", not two words.
    jlink1.Arguments = """" & ini.ReadString("JumpList", "Item1Name", "") & """"
        ' If building the icon fails, the exception is swallowed here and the link is still added
        ' below, just without this icon.
        Try
            jlink1.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item1Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    ' The link is added only after its title, argument and optional icon are set.
    MYCustomCategory.AddJumpListItems(jlink1)
    End If
    End If
    Catch ex As Exception
    End Try

    ' Slot 2 follows the same steps as slot 1, reading key Item2Name instead.
    Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item2Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item2Name", ""), "Path", "")) Then
    jlink2 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink2.Title = ini.ReadString("JumpList", "Item2Name", "")
    jlink2.Arguments = """" & ini.ReadString("JumpList", "Item2Name", "") & """"
        Try
            jlink2.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item2Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink2)
    End If
    End If
    Catch ex As Exception
    End Try

 Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item3Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item3Name", ""), "Path", "")) Then
    jlink3 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink3.Title = ini.ReadString("JumpList", "Item3Name", "")
    jlink3.Arguments = """" & ini.ReadString("JumpList", "Item3Name", "") & """"
        Try
            jlink3.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item3Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink3)
    End If
    End If
    Catch ex As Exception
    End Try

     ' Slots 4 onward repeat slot 1 unchanged except for the key number and the jlinkN variable.
     Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item4Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item4Name", ""), "Path", "")) Then
        jlink4 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
        jlink4.Title = ini.ReadString("JumpList", "Item4Name", "")
        jlink4.Arguments = """" & ini.ReadString("JumpList", "Item4Name", "") & """"
        Try
            jlink4.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item4Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink4)
    End If
    End If
    Catch ex As Exception
    End Try

 Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item5Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item5Name", ""), "Path", "")) Then
   jlink5 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink5.Title = ini.ReadString("JumpList", "Item5Name", "")
    jlink5.Arguments = """" & ini.ReadString("JumpList", "Item5Name", "") & """"
        Try
            jlink5.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item5Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink5)
    End If
    End If
    Catch ex As Exception
    End Try

     Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item6Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item6Name", ""), "Path", "")) Then
    jlink6 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink6.Title = ini.ReadString("JumpList", "Item6Name", "")
    jlink6.Arguments = """" & ini.ReadString("JumpList", "Item6Name", "") & """"
        Try
            jlink6.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item6Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink6)
    End If
    End If
    Catch ex As Exception
    End Try


     Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item7Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item7Name", ""), "Path", "")) Then
    jlink7 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink7.Title = ini.ReadString("JumpList", "Item7Name", "")
    jlink7.Arguments = """" & ini.ReadString("JumpList", "Item7Name", "") & """"
        Try
            jlink7.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item7Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink7)
    End If
    End If
    Catch ex As Exception
    End Try

     ' Slot 8 again uses its own Try, so a failure in slot 7 has no effect here.
     Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item8Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item8Name", ""), "Path", "")) Then
    jlink8 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink8.Title = ini.ReadString("JumpList", "Item8Name", "")
    jlink8.Arguments = """" & ini.ReadString("JumpList", "Item8Name", "") & """"
        Try
    jlink8.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item8Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink8)
    End If
    End If
    Catch ex As Exception
    End Try

     Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item9Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item9Name", ""), "Path", "")) Then
    jlink9 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink9.Title = ini.ReadString("JumpList", "Item9Name", "")
    jlink9.Arguments = """" & ini.ReadString("JumpList", "Item9Name", "") & """"
        Try
    jlink9.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item9Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink9)
    End If
    End If
    Catch ex As Exception
    End Try

     ' Slot 10 is the last. After it the category is added to the jump list even when no slot
     ' passed, so it may hold no links.
     Try
    If My.Computer.FileSystem.FileExists(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item10Name", ""), "Path", ""))) = False _
or gspExist = "nolnk" Then
    Else
    If My.Computer.FileSystem.FileExists(ini7.ReadString(ini.ReadString("JumpList", "Item10Name", ""), "Path", "")) Then
    jlink10 = New JumpListLink(apppath & "/GesQRun.exe", Me.Text)
    jlink10.Title = ini.ReadString("JumpList", "Item10Name", "")
    jlink10.Arguments = """" & ini.ReadString("JumpList", "Item10Name", "") & """"
        Try
    jlink10.IconReference = New IconReference(getShortcutPath(ini7.ReadString(ini.ReadString("JumpList", "Item10Name", ""), "Path", "")), 0)
        Catch ex As Exception
        End Try
    MYCustomCategory.AddJumpListItems(jlink10)
    End If
    End If
    Catch ex As Exception
    End Try

    ' Make sure you call the Refresh method to commit the changes to the Jumplist
    MYjumplist.AddCustomCategories(MYCustomCategory)
    ' Since every failure above is caught silently, this commit runs whatever the outcome of the
    ' individual slots.
    MYjumplist.Refresh()
  End Sub
  ''' <summary>
  ''' Minimizes the form, but only once the program is activated; otherwise it shows the status
  ''' panel and a blocking message.
  ''' </summary>
  Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
    ' A value of 0 in aktivováno means not activated. Any other value skips this block and reaches
    ' the minimize.
    If aktivováno = 0 Then
      ' Setting Visible to True raises panStavProgramu_VisibleChanged. That handler does nothing
      ' when the panel becomes visible, so the slides stay where they are.
      panStavProgramu.Visible = True

      timStavProgramu.Enabled = True
      KryptonMessageBox.Show("Tato volba je v neaktivované verzi zablokována", Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
      Exit Sub
    End If

    ' The form is only minimized here; the window is not hidden or closed.
    Me.WindowState = FormWindowState.Minimized

  End Sub
   
  ''' <summary>
  ''' Only the transition to hidden does anything here: both slide controls step back one slide
  ''' each, in this order.
  ''' </summary>
  Private Sub panStavProgramu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles panStavProgramu.VisibleChanged

    ' While vyvoláníNeaktivace is True, visibility changes of the panel leave both slides
    ' untouched, whatever direction the change takes.
    If vyvoláníNeaktivace = True Then Exit Sub
    If panStavProgramu.Visible = False Then

      ' SlideAktivace steps back before SlideAktualizace. Both calls run on every hide, so hiding
      ' the panel twice steps each control back twice.
      SlideAktivace.SlidePrev()
      SlideAktualizace.SlidePrev()
    End If
  End Sub

End Class
