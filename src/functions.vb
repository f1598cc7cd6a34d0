Imports System.IO
Imports System.Text

Module functions

    ''' <summary>
    ''' Reads a Windows shortcut (.lnk) file and returns the local path of its target: the LinkInfo's
    ''' base path and common path suffix. Any unreadable file gives "".
    ''' </summary>
    Public Function ShortcutTarget(ByVal lnk As String) As String
        Try
            Dim data As Byte() = File.ReadAllBytes(lnk)
            Dim flags As Integer = BitConverter.ToInt32(data, &H14)
            Dim pos As Integer = &H4C
            If (flags And 1) <> 0 Then pos += 2 + BitConverter.ToUInt16(data, pos) ' LinkTargetIDList
            If (flags And 2) = 0 Then Return ""
            Dim headerSize As Integer = BitConverter.ToInt32(data, pos + 4)
            If (BitConverter.ToInt32(data, pos + 8) And 1) = 0 Then Return ""
            If headerSize >= &H24 Then
                Return Řetězec(data, pos + BitConverter.ToInt32(data, pos + 28), True) &
                    Řetězec(data, pos + BitConverter.ToInt32(data, pos + 32), True)
            End If
            Return Řetězec(data, pos + BitConverter.ToInt32(data, pos + 16), False) &
                Řetězec(data, pos + BitConverter.ToInt32(data, pos + 24), False)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>A zero-terminated string at the offset, in one- or two-byte characters.</summary>
    Private Function Řetězec(ByVal data As Byte(), ByVal start As Integer, ByVal unicode As Boolean) As String
        Dim konec As Integer = start
        While data(konec) <> 0 OrElse (unicode AndAlso data(konec + 1) <> 0)
            konec += If(unicode, 2, 1)
        End While
        If unicode Then Return Encoding.Unicode.GetString(data, start, konec - start)
        Return Encoding.Default.GetString(data, start, konec - start)
    End Function
End Module
