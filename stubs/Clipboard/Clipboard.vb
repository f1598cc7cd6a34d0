' Stand-in for the image members of My.Computer.Clipboard, compiled into the program: Mono's X11
' clipboard holds no images, so these two read the X clipboard through the xclip program.

Namespace My
    Partial Friend Class MyComputer
        ''' <summary>Hands the editor's clipboard calls to the xclip stand-in.</summary>
        Public Shadows ReadOnly Property Clipboard As New XClipboard
    End Class

    ''' <summary>The X clipboard's image, read through xclip.</summary>
    Friend Class XClipboard
        Public Function ContainsImage() As Boolean
            Return Array.IndexOf(System.Text.Encoding.ASCII.GetString(Read("TARGETS")).Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries), "image/png") >= 0
        End Function

        Public Function GetImage() As Image
            Dim data As Byte() = Read("image/png")
            If data.Length = 0 Then Return Nothing
            Return Image.FromStream(New IO.MemoryStream(data))
        End Function

        ''' <summary>What the clipboard offers as the target; nothing when it has no owner or no such target.</summary>
        Private Function Read(target As String) As Byte()
            Dim data As New IO.MemoryStream
            Try
                Using xclip As Process = Process.Start(New ProcessStartInfo("xclip", "-selection clipboard -t " & target & " -o") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                    Dim copy As Threading.Tasks.Task = xclip.StandardOutput.BaseStream.CopyToAsync(data)
                    ' Where this program holds the clipboard itself, it answers xclip while it waits.
                    Do Until xclip.WaitForExit(20)
                        Application.DoEvents()
                    Loop
                    copy.Wait()
                    If xclip.ExitCode <> 0 Then Return {}
                End Using
            Catch ex As ComponentModel.Win32Exception ' xclip is not installed
                Return {}
            End Try
            Return data.ToArray()
        End Function
    End Class
End Namespace
