' Shows the archive_info table in a grid form and lets the user add, edit, delete, save, cancel,
' reload, search and print its rows. Load restores grid settings, sets the buttons to their
' save/cancel state and fills the table; closing stores the grid settings again. Keys F2 to F6
' call the same handlers as the buttons, but only while that button is enabled; F8, F9, F12 and
' Escape act regardless. Edits stay in the binding source and typed table until save sends them
' through the table adapter.
Imports public_objects
Imports olampus_ns

Public Class info_archive
    ''' <summary>
    ''' Set from num_textbox when a delete is confirmed; Val turns non-numeric text into 0.
    ''' </summary>
    Dim deleted_num As Integer = 0
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Each closing step has its own Try, so a failure storing grid settings still lets the
            ' form close or be disposed.
            major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
        Try
            ' A modal form is allowed to close normally; a non-modal one is disposed at once.
            If Modal Then e.Cancel = False Else Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        With e
            Select Case .KeyCode
                Case Keys.F2
                    ' Checking Enabled keeps a shortcut from getting round the button state set by
                    ' butt_show_hide; for example, F5 does nothing while save is disabled.
                    If new_button.Enabled = False Then Exit Select
                    new_button_Click(sender, e)
                Case Keys.F3
                    If edit_button.Enabled = False Then Exit Select
                    edit_button_Click(sender, e)
                Case Keys.F4
                    If delete_button.Enabled = False Then Exit Select
                    delete_button_Click(sender, e)
                Case Keys.F5
                    If save_button.Enabled = False Then Exit Select
                    save_button_Click(sender, e)
                Case Keys.F6
                    If cancel_button.Enabled = False Then Exit Select
                    cancel_button_Click(sender, e)
                Case Keys.F12
                    f12ToolStripButton3_Click(sender, e)
                Case Keys.F8
                    f8ToolStripButton1_Click(sender, e)
                Case Keys.F9
                    f9print_button_Click(sender, e)
                Case Keys.Escape
                    Me.Close()
            End Select
        End With
        ' Runs after every key press, including keys already handled above.
        major.foco(e, Me.Panel3, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        major.show_hide_progress(1)
        Try
            major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro2.archive_info, True, Archive_infoBindingSource)
        Catch ex As Exception
        End Try
        Try
            major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel")
            ' The binding source and table are put through cancelbutt before the first fill; on
            ' any error here, pending table changes are rejected.
            major.cancelbutt(Archive_infoBindingSource, Cyvoro2.archive_info)
            ' Clears the marker that save_button_Click compares with "del".
            delete_button.Tag = ""
            f12ToolStripButton3_Click(sender, e)
        Catch ex As Exception
            major.msg(ex.ToString)
            Cyvoro2.archive_info.RejectChanges()
            major.show_hide_progress(2)
        End Try
        major.show_hide_progress(2)
    End Sub

#Region "Buttons_Behavioral"
    Private Sub new_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_button.Click
        Dim maxx As Integer
        ' The adapter's current maximum num is converted and passed to newbutt together with
        ' num_textbox and 1001.
        maxx = major.dt_compute_to_double(Archive_infoTableAdapter.max_num)
        major.newbutt(Archive_infoBindingSource, Cyvoro2.archive_info, num_textbox, maxx, 1001)
        major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "new_edit")
        to_tb.Focus()
    End Sub

    Private Sub edit_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_button.Click
        Try
            ' If this check throws, the error is swallowed and the handler goes on into edit mode.
            If Cyvoro2.archive_info.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Return
            End If
        Catch ex As Exception
        End Try
        major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "new_edit")
        major.editbutt(Archive_infoBindingSource, Cyvoro2.archive_info)
    End Sub

    Private Sub delete_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_button.Click
        If Cyvoro2.archive_info.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            ' Captured before deletebutt is called, while num_textbox still shows the chosen row.
            deleted_num = Val(num_textbox.Text)
            major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "new_edit")
            major.deletebutt(Archive_infoBindingSource, Cyvoro2.archive_info, delete_button)
            ' Disables the entry panel once the delete has been staged.
            Panel3.Enabled = False
        End If
    End Sub

    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        If delete_button.Tag = "del" Then
        Else
        End If
        major.show_hide_progress(1)
        Try
            ' Nothing is written unless AllowNew is true; this handler sets it to False at its
            ' end, so whether a save writes depends on the call that last set it.
            If Archive_infoBindingSource.AllowNew Then
                ' EndEdit commits the pending edit into the table, so GetChanges can see it.
                Archive_infoBindingSource.EndEdit()
                If Not Cyvoro2.archive_info.GetChanges Is Nothing Then
                    Archive_infoTableAdapter.Update(Cyvoro2.archive_info)
                    ' Marks rows unchanged after the adapter writes them, so the next GetChanges
                    ' returns Nothing until new edits are made.
                    Cyvoro2.archive_info.AcceptChanges()
                Else
                    ' With no changes, any leftover state is rolled back and the user is told
                    ' there is nothing to save.
                    Cyvoro2.archive_info.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' Runs even after a failed update, because the Catch only reports the error.
        major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel")
        Archive_infoBindingSource.AllowNew = False
        major.show_hide_progress(2)
    End Sub

    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel")
        major.cancelbutt(Archive_infoBindingSource, Cyvoro2.archive_info)
    End Sub

    Private Sub f12ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        major.show_hide_progress(1)
        Try
            ' Reloads the whole table from the database; errors are shown and the progress
            ' indicator is still hidden.
            Archive_infoTableAdapter.Fill(Cyvoro2.archive_info)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2)
    End Sub

    Private Sub f8ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Sets the search dialog's Tag before it is shown modally.
        search_info_sub.Tag = "cu"
        search_info_sub.ShowDialog()
    End Sub

    Private Sub f9print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
        If Cyvoro2.archive_info.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim f As New print_select
        ' Packs the table name, a filter, the connection string, a title, a flag and a permission
        ' value into one string for print_select to read from its Tag.
        f.Tag = Cyvoro2.archive_info.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ لیست مشتریان @p@" & major.version_permission_enabler(4).ToString & "vch_2012_4"
        ' Grid data is written out before the print dialog opens.
        major.grid_print_data_to_xml(Cyvoro2, Cyvoro2.archive_info.TableName)
        major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")
        f.ShowDialog()
    End Sub
#End Region

End Class
