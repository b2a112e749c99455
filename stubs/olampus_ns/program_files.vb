' Helper of the olampus_ns and oranus_att replacements (the maker's libraries can't be had): the program folder
' (stubs.dll lies beside zaltatra.exe), the files under its data folder that the replacements share, and the fields
' of the '@'-separated Tags their dialogs are given.
Namespace olampus_ns
    Friend Module program_files
        Public Function program_folder() As String
            Return IO.Path.GetDirectoryName(GetType(program_files).Assembly.Location)
        End Function

        ' A path under the program's data folder, e.g. data_path("print", "info.xml").
        Public Function data_path(ByVal ParamArray parts As String()) As String
            Dim p As String = IO.Path.Combine(program_folder(), "data")
            For Each part As String In parts
                p = IO.Path.Combine(p, part)
            Next
            Return p
        End Function

        ' The '@'-separated fields of a dialog's Tag (none when it has no Tag).
        Public Function tag_fields(ByVal tag As Object) As String()
            If tag Is Nothing Then Return New String() {}
            Return CStr(tag).Split("@"c)
        End Function

        ' Field i of them; "" when the Tag has fewer.
        Public Function tag_field(ByVal f As String(), ByVal i As Integer) As String
            If i < f.Length Then Return f(i)
            Return ""
        End Function
    End Module
End Namespace
