''' <summary>
''' Restores a 2012-format backup archive into the application folder and then triggers a database
''' update. Button2 puts a chosen .sa2 file into TextBox2, and start_butt checks that it is a zip
''' holding data/base/info_PR.mdf, opens it into the shared aa field and starts BackgroundWorker1.
''' The worker extracts the entries under target. The completion handler closes aa, swaps in
''' info_PR_old.mdf if present, then writes the update flag and runs sp1_access_query_update.
''' start_butt stays disabled from the start until the completion handler or an error path
''' re-enables it.
''' </summary>
Public Class db_converter_2012
    Dim aa As New C1.C1Zip.C1ZipFile()
    Dim target As String
    Dim source As String

    Private Sub bak_returner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim back_up_path_to_bak_file As String
        Try

            ' Only the exact string "True" selects the default location; any other value,
            ' including a differently cased one, uses the stored backup path with back_up\
            ' appended.
            If major.default_path_read(soft_title) = "True" Then
                back_up_path_to_bak_file = major.pathh("\back_up\")
            Else
                back_up_path_to_bak_file = major.backup_path_read(soft_title) & "back_up\"
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_butt.Click

        Try
            If TextBox2.Text = "" Then
                MsgBox("کاربر گرامی نام فایل را انتخاب نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' Disabling the button first stops a second click from starting another run while aa
            ' is open; Refresh paints the panel at once because the UI thread stays busy until the
            ' worker starts.
            start_butt.Enabled = False
            Panel1.Show()
            Panel1.Refresh()
            ' target is shared with returner, which extracts under this folder.
            target = major.pathh("\")
            Dim cbo As String = TextBox2.Text
            If My.Computer.FileSystem.FileExists(cbo) And C1.C1Zip.C1ZipFile.IsZipFile(cbo) Then

                aa.Password = "422422"
                aa.OverwriteReadOnly = True
                ' aa stays open after this method returns; it is closed on the wrong-format path,
                ' in the catch below, or in RunWorkerCompleted.
                aa.Open(cbo)

                If Not aa.Entries.Contains("data/base/info_PR.mdf") Then
                    MsgBox("کاربر گرامی: فایل انتخاب شده فایل پشتیبانی نسخه 2012 نیست", MsgBoxStyle.Information, "")
                    aa.Close()
                    start_butt.Enabled = True
                    Panel1.Hide()
                    Exit Sub
                End If


                ' From here the work runs on the worker thread, and start_butt is re-enabled only
                ' by the completion handler.
                BackgroundWorker1.RunWorkerAsync()
            Else
                start_butt.Enabled = True
                Panel1.Hide()
                MsgBox("در مسیر انتخاب شده فایل پشتیبان وجود ندارد", MsgBoxStyle.Information, "هشدار")
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
            aa.Close()
            start_butt.Enabled = True
            Panel1.Hide()
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        oo.Filter = "فایل پشتیبانی اورانوس|*.sa2"
        oo.ShowDialog()

        ' Any selection whose extension is not .sa2, compared in any letter case, stops here and
        ' leaves TextBox2 and start_butt unchanged.
        If Not String.Equals(System.IO.Path.GetExtension(oo.FileName), ".sa2", System.StringComparison.OrdinalIgnoreCase) Then
            MsgBox("کاربر گرامی:فایل انتخاب شده مجاز نیست", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        TextBox2.Text = oo.FileName

        If TextBox2.Text = "" Then
            start_butt.Enabled = False
            Exit Sub
        Else
            start_butt.Enabled = True
        End If
    End Sub

    Function returner()


        ' The trailing separator makes the prefix test below match whole folder names, so C:\app
        ' becomes C:\app\ and C:\app2\x is not accepted.
        Dim basePath As String = System.IO.Path.GetFullPath(target)
        If Not basePath.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
            basePath &= System.IO.Path.DirectorySeparatorChar
        End If

        For i As Integer = 0 To aa.Entries.Count - 1
            Dim entryName As String = aa.Entries(i).FileName
            Dim destPath As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(basePath, entryName.Replace("/"c, System.IO.Path.DirectorySeparatorChar)))
            ' An entry such as ../x.mdf resolves to a path outside basePath and is skipped without
            ' any error.
            If Not destPath.StartsWith(basePath, System.StringComparison.OrdinalIgnoreCase) Then
                Continue For
            End If
            ' Directory entries end with a slash and only create the folder; nothing is extracted
            ' for them.
            If entryName.EndsWith("/") OrElse entryName.EndsWith("\") Then
                System.IO.Directory.CreateDirectory(destPath)
            Else
                ' The parent folder is created first so that extraction into a nested path has
                ' somewhere to write.
                System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(destPath))
                aa.Entries.Extract(i, destPath)
            End If
        Next

        ' The return value is ignored by DoWork.
        Return ""
    End Function

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        returner()

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        Panel1.Hide()


        ' Closing first releases the archive on both the error path and the success path.
        aa.Close()

        ' An exception thrown inside returner arrives here as e.Error, and the file swap, message
        ' and update are then skipped.
        If e.Error IsNot Nothing Then
            major.msg(e.Error.ToString)
            start_butt.Enabled = True
            Exit Sub
        End If

        Try
            ' If the archive brought info_PR_old.mdf, it replaces info_PR.mdf. Errors here are
            ' reported, and the success message is skipped.
            If IO.File.Exists(major.pathh("\data\base\info_PR_old.mdf")) Then

                ' The existing database is deleted before the copy, which also overwrites, so
                ' info_PR.mdf ends up as a copy of info_PR_old.mdf.
                My.Computer.FileSystem.DeleteFile(major.pathh("\data\base\info_PR.mdf"))

                System.IO.File.Copy(major.pathh("\data\base\info_PR_old.mdf"), major.pathh("\data\base\info_PR.mdf"), True)

            End If


        Catch ex As Exception


            major.msg(ex.ToString)
            start_butt.Enabled = True
            Exit Sub
        End Try

        MsgBox("دریافت اطلاعات با موفقیت به پایان رسید", MsgBoxStyle.Information, "پایان کار")
        start_butt.Enabled = True
        ' The update flag is written before the update runs, after every successful extraction.
        version_writer_for_update_sp1()
        sp1_access_query_update()
    End Sub
    ''' <summary>
    ''' Stores "true" under need_to_sp1/is_updte_needed in sp_one.dat; a failure is only shown, so
    ''' callers still go on to sp1_access_query_update.
    ''' </summary>
    Sub version_writer_for_update_sp1()
        Dim condition As String = "true"
        Try
            major.form_stt_saver("need_to_sp1", "is_updte_needed", condition, "\sp_one.dat")
        Catch ex As Exception
            major.msg("غیر فعال کننده نصب سرویس پک 1-" + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same flag write and update as after an extraction, without any archive, and shows
    ''' the success message whatever the update did.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        version_writer_for_update_sp1()
        sp1_access_query_update()
        MsgBox("بانک اطلاعاتی برنامه بروز شد", MsgBoxStyle.Information, "")
    End Sub
End Class
