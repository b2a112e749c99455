' Replacement for oranus_att.public_objects of the maker's attachment library (can't be had): the members the program
' calls to reach a record's attachments, which attachment_new keeps as files under
' <program folder>/data/attachments/<table>/<record>/, each named by its title (e.g. "عکس متقاضی.jpg").
' A caption such as "عکس متقا", "نمون" or "مهر" picks the first picture whose title begins with it.
Namespace oranus_att.public_objects
    Public Module att_objects

        ' The folder of one record's attachments.
        Friend Function record_folder(ByVal table As String, ByVal record As String) As String
            Return olampus_ns.data_path("attachments", safe_name(table), safe_name(record))
        End Function

        ' The temporary copies handed out by att_selectable_loader_filename.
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

        ' The first picture among the record's attachments whose title begins with caption; Nothing if there is none.
        Private Function picture_file(ByVal table As String, ByVal record As String, ByVal caption As String) As String
            Dim folder As String = record_folder(table, record)
            If Not IO.Directory.Exists(folder) Then Return Nothing
            Dim files As String() = IO.Directory.GetFiles(folder)
            Array.Sort(files, StringComparer.Ordinal)
            For Each f As String In files
                Select Case IO.Path.GetExtension(f).ToLowerInvariant()
                    Case ".jpg", ".jpeg", ".png", ".bmp", ".gif", ".tif", ".tiff"
                        If IO.Path.GetFileNameWithoutExtension(f).StartsWith(caption, StringComparison.OrdinalIgnoreCase) Then Return f
                End Select
            Next
            Return Nothing
        End Function

        ' The picture attached to the record under that caption (read into memory, the file stays free), or Nothing.
        Public Function att_selectable_loader(ByVal table As String, ByVal record As String, ByVal caption As String) As Image
            Dim f As String = picture_file(table, record, caption)
            If f Is Nothing Then Return Nothing
            Using s As New IO.MemoryStream(IO.File.ReadAllBytes(f))
                Using img As Image = Image.FromStream(s)
                    Return New Bitmap(img)
                End Using
            End Using
        End Function

        ' A temporary copy of that picture (del_temp_zamimeh removes such copies), or default_path if there is none.
        Public Function att_selectable_loader_filename(ByVal table As String, ByVal record As String, ByVal caption As String, ByVal default_path As String) As String
            Dim f As String = picture_file(table, record, caption)
            If f Is Nothing Then Return default_path
            IO.Directory.CreateDirectory(temp_folder())
            Dim copy As String = IO.Path.Combine(temp_folder(), Guid.NewGuid().ToString("N") & IO.Path.GetExtension(f))
            IO.File.Copy(f, copy)
            Return copy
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
