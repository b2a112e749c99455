''' <summary>
''' Definition of the fund's cash boxes (table sandoq): name, opening cash and its date. A cash box
''' that documents already use cannot be deleted.
''' </summary>
Public Class sandoq_info

    ''' <summary>
    ''' The code of the row picked for deletion, kept because save runs after the row has left the
    ''' binding source.
    ''' </summary>
    Dim del_sandoq_code As Int32

    ''' <summary>
    ''' F2 to F6 run the button handlers only while the matching button is enabled, so the shortcuts
    ''' follow the same new/edit/save state that butt_show_hide sets on the buttons; Up and Down
    ''' send focus to the grid, and Escape closes the form.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If new_button.Enabled = True Then
                    new_button_Click(sender, e)
                End If
            Case Keys.F3
                If edit_button.Enabled = True Then
                    edit_button_Click(sender, e)
                End If
            Case Keys.F4
                If delete_button.Enabled = True Then
                    delete_button_Click(sender, e)
                End If
            Case Keys.F5
                If save_button.Enabled = True Then
                    save_button_Click(sender, e)
                End If
            Case Keys.F6
                If cancel_button.Enabled = True Then
                    cancel_button_Click(sender, e)
                End If
            Case Keys.Up
                DataGridView1.Select()
                DataGridView1.Focus()
            Case Keys.Down
                DataGridView1.Select()
                DataGridView1.Focus()
            Case Keys.Escape
                Me.Close()
        End Select
        ' Runs after every key, handled above or not, with Panel4, the active control and the two
        ' back colours.
        major.foco(e, Panel4, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Stores the grid layout under the form's name, the same key me_Load reads it back
            ' with; any exception is swallowed so the form still closes.
            Call major.grid_sett_saver(Me.DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Reads the grid layout saved under the form's name and binds it to the sandoq table
            ' through SandoqBindingSource; a failure here or in the column lookup below is ignored
            ' and loading goes on.
            Call major.grid_sett_loader(Me.DataGridView1, Me.Name, Me.Cyvoro.sandoq, True, Me.SandoqBindingSource)
            ' n0 shows whole numbers with group separators and no decimals, for example 2500000 as
            ' 2,500,000 under a comma-grouping culture.
            Me.DataGridView1.Columns("first_cash").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try
        Call major.show_hide_progress(1)
        Try
            ' The table is filled before the buttons go to save_cancel mode and cancelbutt runs on
            ' it; if any step fails, the error is shown and the table's pending changes are
            ' rejected.
            SandoqTableAdapter.Fill(Cyvoro.sandoq)
            Call major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", Me.DataGridView1, Me.DataGridView1)
            Call major.cancelbutt(SandoqBindingSource, Cyvoro.sandoq)
            ' An empty Tag means no deletion is pending; save_button_Click treats "del" as one.
            Me.delete_button.Tag = ""
        Catch ex As Exception
            major.msg(ex.ToString)
            Cyvoro.sandoq.RejectChanges()
        End Try
        Call major.show_hide_progress(2)
        first_cash_tb.ValueChangedBehavior = 1
        Call public_objects.menu_status1(delete_button, edit_button, new_button)
    End Sub

    Private Sub new_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_button.Click
        ' The table's current maximum number goes to newbutt with NumTextBox and 1; the vam and
        ' vam_request forms pass 1001 in the same place.
        Dim max As Int32 = CInt(major.max_num_calc(Cyvoro.sandoq.TableName, "", My.Settings.mainConnectionString2, 0))
        Call major.newbutt(SandoqBindingSource, Cyvoro.sandoq, NumTextBox, max, 1)
        Call major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", Me.DataGridView1, Me.DataGridView1)
        Call major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, System_timeLabel1, soft_title)
        ' The opening-cash date starts as the current date read with soft_title; Button4 fills it
        ' again, read with "olampus".
        first_date_tb.Text = major.current_date_read(soft_title)
        sandoq_name_tb.Focus()
    End Sub

    Private Sub edit_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_button.Click
        ' With an empty table there is no row to edit, so the buttons are left as they are.
        If Cyvoro.sandoq.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Call major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", Me.DataGridView1, Me.DataGridView1)
        Call major.editbutt(SandoqBindingSource, Cyvoro.sandoq)
        Call major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, System_timeLabel1, soft_title)
        sandoq_name_tb.Focus()
    End Sub

    Private Sub delete_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_button.Click
        If Cyvoro.sandoq.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            ' Taken from the bound number field before deletebutt runs, while it still shows the
            ' chosen row; Val gives 0 for empty or non-numeric text.
            del_sandoq_code = CInt(Val(NumTextBox.Text))
            Call major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", Me.DataGridView1, Me.DataGridView1)
            Call major.deletebutt(SandoqBindingSource, Cyvoro.sandoq, Me.delete_button)
            ' Keeps the fields locked while the deletion waits for save or cancel, both of which
            ' call butt_show_hide with Panel4 again.
            Me.Panel4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The documents written on a cash box: the tables that keep its code, and the column they keep it in.
    ''' </summary>
    Private Function sandoq_asnad_count(ByVal sandoq_code As Int32) As Double
        Dim total As Double = 0
        ' Eight table and column pairs: six tables keep the code in sandoq_num, while
        ' bank_variz_naqdi and bank_bardasht_naqdi keep it in sandoq_code.
        For Each t As String() In New String()() {New String() {"givtake", "sandoq_num"}, New String() {"aqsat", "sandoq_num"}, _
                New String() {"vam", "sandoq_num"}, New String() {"new_check", "sandoq_num"}, New String() {"hazineh", "sandoq_num"}, _
                New String() {"income", "sandoq_num"}, New String() {"bank_variz_naqdi", "sandoq_code"}, New String() {"bank_bardasht_naqdi", "sandoq_code"}}
            ' Each pair adds the count of its rows whose column equals the code; for code 3 and
            ' givtake the condition is [sandoq_num]=3, and counts of 2, 0 and 1 over three tables
            ' add up to 3.
            total += major.dt_compute_to_double(major.sql_agre_query(t(0), "COUNT(num)", "[" & t(1) & "]=" & sandoq_code.ToString, My.Settings.mainConnectionString2, 0))
        Next
        Return total
    End Function

    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        ' A pending deletion skips the field checks and is refused only when documents use the
        ' cash box; new and edited rows need a name and a full opening date instead.
        If delete_button.Tag = "del" Then
            Dim total As Double = sandoq_asnad_count(del_sandoq_code)
            ' The delete stays pending until cancel, as in the bank definition.
            If total > 0 Then
                ' The count found goes into the message, for example 5, and nothing is written.
                MsgBox("کاربر گرامی: صندوق مورد نظر تعداد " & total.ToString & " سند ثبت شده دارد نمی توانید آنرا حذف کنید", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Else
            If sandoq_name_tb.Text = "" Then
                MsgBox("کاربر گرامی :نام صندوق مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            If major.date_mask_is_full(first_date_tb.Text) = False Then
                MsgBox("کاربر گرامی: تاریخ موجودی اولیه به درستی وارد نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        End If

        major.show_hide_progress(1)
        Try
            ' Writes only while the binding source allows new rows; the end of this method turns
            ' AllowNew off, so saving again without new, edit or delete writes nothing.
            If SandoqBindingSource.AllowNew = True Then
                Me.SandoqBindingSource.EndEdit()
                ' GetChanges returns Nothing when no row is added, changed or deleted; the pending
                ' state is then rejected and the user is told nothing changed.
                If Cyvoro.sandoq.GetChanges() IsNot Nothing Then
                    ' Logged before Update and AcceptChanges, while the table still holds its
                    ' changed rows, under the num key.
                    Call major.log_writer(Cyvoro.sandoq, "num", "کد صندوق", "", Me.Text)
                    Me.SandoqTableAdapter.Update(Cyvoro.sandoq)
                    ' AcceptChanges marks the written rows unchanged, so a later GetChanges does
                    ' not return them again.
                    Cyvoro.sandoq.AcceptChanges()
                    save_dialoge.ShowDialog()
                Else
                    Cyvoro.sandoq.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        ' Reached after a write, an unchanged save or a caught error alike: the buttons go back to
        ' save_cancel mode, AllowNew is turned off and the delete Tag cleared; the early Exit Sub
        ' checks above skip all of this.
        Call major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", Me.DataGridView1, Me.DataGridView1)
        SandoqBindingSource.AllowNew = False
        major.show_hide_progress(2)
        Me.delete_button.Tag = ""
    End Sub

    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        Call major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", Me.DataGridView1, Me.DataGridView1)
        ' Cancel restores the same button state as load and save and clears the pending deletion
        ' mark.
        Call major.cancelbutt(SandoqBindingSource, Cyvoro.sandoq)
        Me.delete_button.Tag = ""
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same date source as the label fill in new_button_Click, but read with the "olampus" key
        ' instead of soft_title.
        first_date_tb.Text = major.current_date_read("olampus")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Plays this form's tutorial video from the path pathh builds.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p19p_2_19_input_data_sandoq.wmv"))
    End Sub

End Class
