Imports System.IO
Imports System.Text

Namespace workIni

    ''' <summary>
    ''' A Windows INI file, read from disk on every call. Section and key names match without regard
    ''' to case; a missing file, section or key gives the default. The file is created on first write.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly soubor As String

        Public Sub New(ByVal path As String)
            soubor = path
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal [default] As String) As String
            Dim lines As List(Of String) = Načíst()
            Dim i As Integer = NajítKlíč(lines, section, key)
            If i < 0 Then Return [default]
            Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal [default] As Integer) As Integer
            Dim value As String = ReadString(section, key, Nothing)
            If value Is Nothing Then Return [default]
            Return Fix(Val(value))
        End Function

        Public Function ReadBoolean(ByVal section As String, ByVal key As String, ByVal [default] As Boolean) As Boolean
            Dim result As Boolean
            If Boolean.TryParse(ReadString(section, key, Nothing), result) Then Return result
            Return [default]
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As Object)
            Dim lines As List(Of String) = Načíst()
            Dim i As Integer = NajítKlíč(lines, section, key)
            If i < 0 Then
                i = NajítSekci(lines, section)
                If i < 0 Then
                    lines.Add("[" & section & "]")
                    i = lines.Count
                Else
                    i = KonecSekce(lines, i)
                    ' A new key follows the section's last entry, before the blank lines.
                    While lines(i - 1).Trim() = ""
                        i -= 1
                    End While
                End If
                lines.Insert(i, key & "=")
            End If
            ' An existing key keeps its name as written.
            lines(i) = lines(i).Substring(0, lines(i).IndexOf("="c) + 1) & CStr(value)
            Uložit(lines)
        End Sub

        Public Sub DeleteKey(ByVal section As String, ByVal key As String)
            Dim lines As List(Of String) = Načíst()
            Dim i As Integer = NajítKlíč(lines, section, key)
            If i < 0 Then Return
            lines.RemoveAt(i)
            Uložit(lines)
        End Sub

        Public Sub DeleteSection(ByVal section As String)
            Dim lines As List(Of String) = Načíst()
            Dim i As Integer = NajítSekci(lines, section)
            If i < 0 Then Return
            lines.RemoveRange(i - 1, KonecSekce(lines, i) - i + 1)
            Uložit(lines)
        End Sub

        Public Function GetSectionNames() As List(Of String)
            Dim names As New List(Of String)
            For Each line As String In Načíst()
                line = NázevSekce(line)
                If line IsNot Nothing Then names.Add(line)
            Next
            Return names
        End Function

        Private Function Načíst() As List(Of String)
            If Not File.Exists(soubor) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(soubor, Encoding.Default))
        End Function

        Private Sub Uložit(ByVal lines As List(Of String))
            File.WriteAllLines(soubor, lines, Encoding.Default)
        End Sub

        Private Shared Function NázevSekce(ByVal line As String) As String
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.Contains("]") Then Return line.Substring(1, line.IndexOf("]"c) - 1).Trim()
            Return Nothing
        End Function

        ''' <summary>Index of the first line after the section's header, or -1.</summary>
        Private Shared Function NajítSekci(ByVal lines As List(Of String), ByVal section As String) As Integer
            For i As Integer = 0 To lines.Count - 1
                If String.Equals(NázevSekce(lines(i)), section, StringComparison.OrdinalIgnoreCase) Then Return i + 1
            Next
            Return -1
        End Function

        ''' <summary>Index of the next section's header, or the line count.</summary>
        Private Shared Function KonecSekce(ByVal lines As List(Of String), ByVal start As Integer) As Integer
            While start < lines.Count AndAlso NázevSekce(lines(start)) Is Nothing
                start += 1
            End While
            Return start
        End Function

        Private Shared Function NajítKlíč(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
            Dim start As Integer = NajítSekci(lines, section)
            If start < 0 Then Return -1
            For i As Integer = start To KonecSekce(lines, start) - 1
                Dim rovná As Integer = lines(i).IndexOf("="c)
                If rovná > 0 AndAlso String.Equals(lines(i).Substring(0, rovná).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class
End Namespace
