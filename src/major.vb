Namespace public_objects

    ' The program's shared helpers, reached as major.X (further parts of this module stand in the major_*.vb files).
    Partial Public Module major

        ' A path under the program's folder; rel starts with \ as the code writes it.
        Public Function pathh(ByVal rel As String) As String
            Return (program_folder() & rel).Replace("\", IO.Path.DirectorySeparatorChar)
        End Function

        ' Settings kept per form in INI-style files under data\ (forms_stt.mdf, main_balance_min.mdf, ...).
        Public Function form_stt_reader(ByVal section As String, ByVal key As String, ByVal default_value As String, ByVal file As String) As String
            Return New olampus_ns.ini_reader.IniReader(pathh("\data\" & file.TrimStart("\"c))).Read(section, key, default_value)
        End Function

        Public Sub form_stt_saver(ByVal section As String, ByVal key As String, ByVal value As String, ByVal file As String)
            Dim ini As New olampus_ns.ini_reader.IniReader(pathh("\data\" & file.TrimStart("\"c)))
            ini.Write(section, key, value)
        End Sub

        Private ReadOnly rnd As New Random()

        Public Function rnd_generator(ByVal min As Integer, ByVal max As Integer) As Integer
            Return rnd.Next(min, max + 1)
        End Function

        ' The licence helpers' arguments stay scrambled: nothing here decodes them.
        Public Function date_from_string(ByVal s As String) As String
            Return s
        End Function

        ' What the screens read, set before main shows: the working date (today, from the clock), the folders the
        ' program writes under data\, and the default cash box when one is defined.
        Public Sub start_values()
            working_date = today_persian()
            For Each folder As String In New String() {"\data\print", "\data\grid_layout"}
                IO.Directory.CreateDirectory(pathh(folder))
            Next
            Dim sandoq As String = sandoq_name_read(soft_title)
            If sandoq <> "" Then main.selected_sandoq.Text = sandoq
        End Sub
    End Module
End Namespace
