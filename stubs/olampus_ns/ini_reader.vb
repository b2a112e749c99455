' Replacement for olampus_ns.ini_reader.IniReader of the maker's library (can't be had):
' reads and writes an INI file ([section] lines, key=value lines), kept in UTF-8.
Namespace olampus_ns.ini_reader
    ''' <summary>
    ''' Read returns the untrimmed value of the first matching key within a matching section,
    ''' ignoring case. Write replaces that line in place, inserts it after the section's last
    ''' non-blank line, or appends a new section, and then rewrites the whole file.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly file_path As String

        Public Sub New(ByVal path As String)
            file_path = path
        End Sub

        Public Function Read(ByVal section As String, ByVal key As String, ByVal default_value As String) As String
            Dim in_section As Boolean = False
            For Each line As String In lines()
                Dim t As String = line.Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    in_section = String.Equals(t.Substring(1, t.Length - 2), section, StringComparison.OrdinalIgnoreCase)
                ElseIf in_section AndAlso t.Contains("=") Then
                    Dim p As Integer = t.IndexOf("="c)
                    If String.Equals(t.Substring(0, p).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return t.Substring(p + 1)
                End If
            Next
            Return default_value
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim all As New List(Of String)(lines())
            Dim section_at As Integer = -1
            Dim i As Integer
            For i = 0 To all.Count - 1
                Dim t As String = all(i).Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    If section_at >= 0 Then Exit For
                    If String.Equals(t.Substring(1, t.Length - 2), section, StringComparison.OrdinalIgnoreCase) Then section_at = i
                ElseIf section_at >= 0 AndAlso t.Contains("=") AndAlso String.Equals(t.Substring(0, t.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    all(i) = key & "=" & value
                    save(all)
                    Return
                End If
            Next
            If section_at < 0 Then
                all.Add("[" & section & "]")
                all.Add(key & "=" & value)
            Else
                Dim last As Integer = section_at
                For j As Integer = section_at + 1 To i - 1
                    If all(j).Trim() <> "" Then last = j
                Next
                all.Insert(last + 1, key & "=" & value)
            End If
            save(all)
        End Sub

        Private Function lines() As String()
            If file_path = "" OrElse Not IO.File.Exists(file_path) Then Return New String() {}
            Return IO.File.ReadAllLines(file_path, Text.Encoding.UTF8)
        End Function

        Private Sub save(ByVal all As List(Of String))
            Dim folder As String = IO.Path.GetDirectoryName(file_path)
            If folder <> "" Then IO.Directory.CreateDirectory(folder)
            IO.File.WriteAllLines(file_path, all.ToArray(), Text.Encoding.UTF8)
        End Sub
    End Class
End Namespace
