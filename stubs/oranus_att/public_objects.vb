' Replacement for oranus_att.public_objects of the maker's attachment library (can't be had): the members the program
' calls to reach a record's attachments, which attachment_new keeps where the program's own code puts them: one password
' zip a record, <program folder>/data/base/zip_data/<table><record>.zip (customer_register deletes it with the member,
' db_importer_5 writes an imported signature into it). An attachment is the entry data/<n><extension>; the entry
' data/list.stt gives their titles, a line "<n>=<title>" each (data/list.stt of the program folder, which db_importer_5
' puts beside a signature, titles entry 0), and an entry it leaves out is titled by its number.
' A caption such as "عکس متقا", "نمون" or "مهر" picks the first picture whose title begins with it.
Namespace oranus_att.public_objects
    Public Module att_objects
        Friend Const zip_password As String = "422422"
        Friend Const list_entry As String = "data/list.stt"

        ' The archive of one record's attachments.
        Friend Function archive(ByVal table As String, ByVal record As String) As String
            Return olampus_ns.data_path("base", "zip_data", safe_name(table) & safe_name(record) & ".zip")
        End Function

        ' The temporary copies handed out by att_selectable_loader_filename and opened by attachment_new.
        Friend Function temp_folder() As String
            Return olampus_ns.data_path("temp", "attachments")
        End Function

        Friend Function safe_name(ByVal s As String) As String
            s = If(s, "").Trim()
            For Each c As Char In IO.Path.GetInvalidFileNameChars()
                s = s.Replace(c, "_"c)
            Next
            Return s
        End Function

        ' What the entry of the open archive holds.
        Friend Function entry_bytes(ByVal z As Ionic.Zip.ZipFile, ByVal entry As String) As Byte()
            Using m As New IO.MemoryStream
                z(entry).ExtractWithPassword(m, zip_password)
                Return m.ToArray()
            End Using
        End Function

        ' The titles that list.stt of the open archive gives, by number.
        Friend Function titles(ByVal z As Ionic.Zip.ZipFile) As Dictionary(Of String, String)
            Dim t As New Dictionary(Of String, String)
            If z(list_entry) Is Nothing Then Return t
            For Each line As String In Text.Encoding.UTF8.GetString(entry_bytes(z, list_entry)).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim i As Integer = line.IndexOf("="c)
                If i > 0 Then t(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
            Next
            Return t
        End Function

        ' The record's attachments in the archive's order: entry, title, size in KB and date of each.
        Friend Function attachments(ByVal table As String, ByVal record As String) As List(Of String())
            Dim all As New List(Of String())
            If Not IO.File.Exists(archive(table, record)) Then Return all
            Using z As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(archive(table, record))
                Dim t As Dictionary(Of String, String) = titles(z)
                For Each e As Ionic.Zip.ZipEntry In z.Entries
                    If e.IsDirectory OrElse e.FileName = list_entry Then Continue For
                    Dim n As String = IO.Path.GetFileNameWithoutExtension(e.FileName)
                    all.Add({e.FileName, If(t.ContainsKey(n), t(n), n), Math.Ceiling(e.UncompressedSize / 1024).ToString(), e.LastModified.ToString("yyyy/MM/dd HH:mm")})
                Next
            End Using
            Return all
        End Function

        ' What the record's attachment entry holds.
        Private Function attachment_bytes(ByVal table As String, ByVal record As String, ByVal entry As String) As Byte()
            Using z As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(archive(table, record))
                Return entry_bytes(z, entry)
            End Using
        End Function

        ' A copy of the record's attachment entry under the temporary folder, named name.
        Friend Function temp_copy(ByVal table As String, ByVal record As String, ByVal entry As String, ByVal name As String) As String
            IO.Directory.CreateDirectory(temp_folder())
            Dim copy As String = IO.Path.Combine(temp_folder(), name)
            IO.File.WriteAllBytes(copy, attachment_bytes(table, record, entry))
            Return copy
        End Function

        ' The entry of the first picture among the record's attachments whose title begins with caption; Nothing if
        ' there is none.
        Private Function picture_entry(ByVal table As String, ByVal record As String, ByVal caption As String) As String
            For Each a As String() In attachments(table, record)
                Select Case IO.Path.GetExtension(a(0)).ToLowerInvariant()
                    Case ".jpg", ".jpeg", ".png", ".bmp", ".gif", ".tif", ".tiff"
                        If a(1).StartsWith(caption, StringComparison.OrdinalIgnoreCase) Then Return a(0)
                End Select
            Next
            Return Nothing
        End Function

        ' The picture attached to the record under that caption (read into memory, the file stays free), or Nothing.
        Public Function att_selectable_loader(ByVal table As String, ByVal record As String, ByVal caption As String) As Image
            Dim e As String = picture_entry(table, record, caption)
            If e Is Nothing Then Return Nothing
            Using s As New IO.MemoryStream(attachment_bytes(table, record, e))
                Using img As Image = Image.FromStream(s)
                    Return New Bitmap(img)
                End Using
            End Using
        End Function

        ' A temporary copy of that picture (del_temp_zamimeh removes such copies), or default_path if there is none.
        Public Function att_selectable_loader_filename(ByVal table As String, ByVal record As String, ByVal caption As String, ByVal default_path As String) As String
            Dim e As String = picture_entry(table, record, caption)
            If e Is Nothing Then Return default_path
            Return temp_copy(table, record, e, Guid.NewGuid().ToString("N") & IO.Path.GetExtension(e))
        End Function

        ' Deletes the temporary copies; one still in use stays until the next call.
        Public Sub del_temp_zamimeh()
            If Not IO.Directory.Exists(temp_folder()) Then Return
            For Each f As String In IO.Directory.GetFiles(temp_folder())
                Try
                    IO.File.Delete(f)
                Catch ex As IO.IOException
                Catch ex As UnauthorizedAccessException
                End Try
            Next
        End Sub
    End Module
End Namespace
