Namespace public_objects

    ' The members the files reach as public_objects.X (the licence state, the settings key, the database connection).
    Public Module objects

        ' The dongle counter that a passed licence check leaves (master.hle); empty while no check has passed.
        Public khjhhjfz As String = ""

        ' The key under which the program keeps its settings: the one the maker's library holds (olampus_ns).
        Public ReadOnly Property soft_title() As String
            Get
                Return olampus_ns.public_objects.soft_title
            End Get
        End Property

        ' The folder of the program (where data\ lies).
        Public Function program_folder() As String
            Return IO.Path.GetDirectoryName(GetType(objects).Assembly.Location)
        End Function

        ' Turns a Jet connection string of the code (|DataDirectory|, or a full path) into a connection on that file
        ' through the database stand-in (SQLite over ODBC).
        Public Function db_connection(ByVal connection_string As String) As OdbcConnection
            Dim file As String = ""
            For Each part As String In connection_string.Split(";"c)
                Dim p As Integer = part.IndexOf("="c)
                If p > 0 AndAlso part.Substring(0, p).Trim().ToLower() = "data source" Then file = part.Substring(p + 1).Trim()
            Next
            file = file.Replace("|DataDirectory|", program_folder()).Replace("\", IO.Path.DirectorySeparatorChar)
            Return New OdbcConnection("Driver=SQLite3;Database=" & file & ";")
        End Function
    End Module
End Namespace
