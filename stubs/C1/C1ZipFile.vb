' Stand-in for ComponentOne's C1.C1Zip (C1ZipFile, its Entries and CompressionLevelEnum), which can't be had:
' it hands on to DotNetZip (Ionic.Zip) for reading and writing (password) zip files.
Namespace C1.C1Zip

    Public Enum CompressionLevelEnum
        DefaultCompression = -1
        NoCompression = 0
        BestSpeed = 1
        BestCompression = 9
    End Enum

    Public Class C1ZipFile
        Private _path As String

        Public Property Password As String = ""
        Public Property OverwriteReadOnly As Boolean
        Public Property CompressionLevel As CompressionLevelEnum = CompressionLevelEnum.DefaultCompression

        Public ReadOnly Property Entries As C1ZipEntryCollection

        Public Sub New()
            Entries = New C1ZipEntryCollection(Me)
        End Sub

        Public Shared Function IsZipFile(ByVal fileName As String) As Boolean
            Return IO.File.Exists(fileName) AndAlso Ionic.Zip.ZipFile.IsZipFile(fileName)
        End Function

        ' Makes a new, empty zip file and opens it.
        Public Sub Create(ByVal fileName As String)
            Using z As New Ionic.Zip.ZipFile()
                z.Save(fileName)
            End Using
            _path = fileName
        End Sub

        ' Opens an existing zip file.
        Public Sub Open(ByVal fileName As String)
            If Not IO.File.Exists(fileName) Then Throw New IO.FileNotFoundException("Zip file not found.", fileName)
            If Not Ionic.Zip.ZipFile.IsZipFile(fileName) Then Throw New IO.InvalidDataException(fileName & " is not a zip file.")
            _path = fileName
        End Sub

        Public Sub Close()
            _path = Nothing
        End Sub

        Friend ReadOnly Property FileName As String
            Get
                If _path Is Nothing Then Throw New InvalidOperationException("No zip file is open.")
                Return _path
            End Get
        End Property

        Friend Function Read() As Ionic.Zip.ZipFile
            Dim z As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(FileName)
            If Password <> "" Then z.Password = Password
            Return z
        End Function

        Friend ReadOnly Property Level As Ionic.Zlib.CompressionLevel
            Get
                Select Case CompressionLevel
                    Case CompressionLevelEnum.NoCompression : Return Ionic.Zlib.CompressionLevel.None
                    Case CompressionLevelEnum.BestSpeed : Return Ionic.Zlib.CompressionLevel.BestSpeed
                    Case CompressionLevelEnum.BestCompression : Return Ionic.Zlib.CompressionLevel.BestCompression
                End Select
                Return Ionic.Zlib.CompressionLevel.Default
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds only the entry's name; ComponentOne's C1ZipEntry also gives the entry's sizes, date
    ''' and other details.
    ''' </summary>
    Public Class C1ZipEntry
        Public ReadOnly Property FileName As String

        Friend Sub New(ByVal e As Ionic.Zip.ZipEntry)
            FileName = e.FileName
        End Sub
    End Class

    ' The entries of the open zip file; Add writes the file at once.
    Public Class C1ZipEntryCollection
        Private ReadOnly owner As C1ZipFile

        Friend Sub New(ByVal owner As C1ZipFile)
            Me.owner = owner
        End Sub

        Private Function List() As List(Of C1ZipEntry)
            Dim l As New List(Of C1ZipEntry)
            Using z As Ionic.Zip.ZipFile = owner.Read()
                For Each e As Ionic.Zip.ZipEntry In z.Entries
                    l.Add(New C1ZipEntry(e))
                Next
            End Using
            Return l
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return List().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As C1ZipEntry
            Get
                Return List()(index)
            End Get
        End Property

        Public Function Contains(ByVal name As String) As Boolean
            Return IndexOf(name) >= 0
        End Function

        Private Function IndexOf(ByVal name As String) As Integer
            Dim l As List(Of C1ZipEntry) = List()
            Dim n As String = name.Replace("\"c, "/"c)
            For i As Integer = 0 To l.Count - 1
                If String.Equals(l(i).FileName, n, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ' Adds the file fileName to the zip under the name entryName (replacing an entry of that name).
        Public Sub Add(ByVal fileName As String, ByVal entryName As String)
            Dim n As String = entryName.Replace("\"c, "/"c)
            Using z As Ionic.Zip.ZipFile = owner.Read()
                If z(n) IsNot Nothing Then z.RemoveEntry(n)
                z.CompressionLevel = owner.Level
                z.AddEntry(n, IO.File.ReadAllBytes(fileName))
                z.Save()
            End Using
        End Sub

        ' Extracts entry index to the file destFileName (overwriting it).
        Public Sub Extract(ByVal index As Integer, ByVal destFileName As String)
            Using z As Ionic.Zip.ZipFile = owner.Read()
                Dim e As Ionic.Zip.ZipEntry = (New List(Of Ionic.Zip.ZipEntry)(z.Entries))(index)
                If owner.OverwriteReadOnly AndAlso IO.File.Exists(destFileName) Then
                    IO.File.SetAttributes(destFileName, IO.FileAttributes.Normal)
                End If
                Using out As IO.FileStream = IO.File.Create(destFileName)
                    If owner.Password <> "" Then
                        e.ExtractWithPassword(out, owner.Password)
                    Else
                        e.Extract(out)
                    End If
                End Using
            End Using
        End Sub
    End Class
End Namespace
