' Records cash withdrawals from a bank account into a cash box (sandoq) in the bank_bardasht_naqdi
' table of the Cyvoro2 dataset, shown through Bank_bardasht_naqdiBindingSource, DataGridView1 and
' the detail fields in Panel4. Buttons and F-keys drive a cycle: new, edit or delete puts the form
' in the "new_edit" button state, and save or cancel returns it to "save_cancel". major.newbutt,
' editbutt, deletebutt and cancelbutt act on the binding source. Save checks the fields unless the
' delete item's Tag is "del", writes through the table adapter, then calls sanad_creator with
' "save". Print items build a voucher, a receipt or a date-range list from the field values.
Imports System.Data.Odbc
Imports System.Drawing.Color
Public Class bank_bardasht_naqdi

    ''' <summary>
    ''' Grid settings are saved under the form name before disposal. Each step has its own Try, so a
    ''' failure while saving settings still lets Dispose run.
    ''' </summary>
    Private Sub bank_bardasht_naqdi_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each shortcut calls the same handler as its button, only while that control is enabled, so
    ''' keys cannot skip the button state set by major.butt_show_hide. Escape closes the form, which
    ''' runs FormClosing and saves the grid settings.
    ''' </summary>
    Private Sub bank_bardasht_naqdi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If m_2_5_3.Enabled AndAlso m_2_5_3.Enabled Then new_button_Click(sender, e)
            Case Keys.F3
                If m_2_5_2.Enabled Then edit_button_Click(sender, e)
            Case Keys.F4
                If m_2_5_1.Enabled Then delete_button_Click(sender, e)
            Case Keys.F5
                If save_button.Enabled Then save_button_Click(sender, e)
            Case Keys.F6
                If cancel_button.Enabled Then cancel_button_Click(sender, e)
            Case Keys.F7
                print_button.ShowDropDown()
            Case Keys.F8
                f8Button3_Click(sender, e)
            Case Keys.F11
                f11ToolStripButton2_Click(sender, e)
            Case Keys.F12
                f12ToolStripButton3_Click(sender, e)
            Case Keys.Escape
                Me.Close()
            ' Up and Down have no action of their own. Like every key, they still reach the
            ' major.foco call after the Select.
            Case Keys.Up
            Case Keys.Down
        End Select
        '###################################################
        major.foco(e, Panel4, Me.ActiveControl, White, Color.FromArgb(255, 255, 192))
        '###################################################
    End Sub

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '########################################################################################
        Try
            ' Restores saved grid layout for this form name, bound to the table and binding
            ' source. The amount column uses "n0", so 1234567 shows with group separators and no
            ' decimals.
            major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro2.bank_bardasht_naqdi, True, Bank_bardasht_naqdiBindingSource)
            DataGridView1.Columns("bardasht_mblaq").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try
        major.show_hide_progress(1)
        Try
            '#######################################
            major.butt_show_hide(m_2_5_3, True, m_2_5_2, True, m_2_5_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", BindingNavigator2, DataGridView1)
            major.cancelbutt(Bank_bardasht_naqdiBindingSource, Cyvoro2.bank_bardasht_naqdi)
            '#######################################
            major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
            ' Clears the delete marker, so the next save runs the full field checks.
            m_2_5_1.Tag = ""

            ' Makes the C1 input raise ValueChanged on every change, not only when it is
            ' committed.
            VarizTextBox.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        Catch ex As Exception
            major.msg(ex.ToString)
            ' On a load failure, any rows changed in the table are rolled back before the progress
            ' indicator is closed.
            Cyvoro2.bank_bardasht_naqdi.RejectChanges()
            major.show_hide_progress(2)
        End Try
        major.show_hide_progress(2)
        '#####################################################################################################
        '#####################################################################################################
        menu_status1(m_2_5_1, m_2_5_2, m_2_5_3)
        '#####################################################################################################
        '#####################################################################################################
        ver_sub()
        '#####################################################################################################
        '#####################################################################################################
    End Sub

    ''' <summary>
    ''' Passes the print dropdown to versioning_toolstrip_dropdownbutton.
    ''' </summary>
    Sub ver_sub()
        '#######################################
        versioning_toolstrip_dropdownbutton(print_button) 'نسخه بندی
        '#######################################
    End Sub

    ''' <summary>
    ''' F8 opens bank_select modally. Only an OK result copies the bank code, name and account
    ''' number into the form, and then focus moves to the date. Exceptions are swallowed, so fields
    ''' copied before a failure stay set.
    ''' </summary>
    Private Sub f8Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            bank_select.ShowDialog()
            If bank_select.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Val keeps only the leading number of the bank code. A missing bank code
                ' becomes 0, which the check at 1234 rejects.
                bank_code.Text = Val(bank_select.bank_code.Text)
                bank_name.Text = bank_select.bank_name.Text
                account_num.Text = bank_select.acc_num_TextBox.Text
                take_date_tb.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub new_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_2_5_3.Click
        Dim NewNumFromDB As Nullable(Of Integer)
        ' Asks the database for the largest stored num. newbutt gets that value with 1001 and
        ' NumTextBox to set up the new record's number.
        NewNumFromDB = CInt(major.sql_agre_query(Cyvoro2.bank_bardasht_naqdi.TableName, "MAX(num)", "", My.Settings.mainConnectionString, 0))
        major.newbutt(Bank_bardasht_naqdiBindingSource, Cyvoro2.bank_bardasht_naqdi, NumTextBox, NewNumFromDB.Value, 1001)
        '#######################################
        major.butt_show_hide(m_2_5_3, True, m_2_5_2, True, m_2_5_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", BindingNavigator2, DataGridView1)
        '#######################################
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        ' A new record defaults its withdrawal date to the current date read for soft_title.
        take_date_tb.Text = major.current_date_read(soft_title)
        '#######################################
        Try
            ' Fills the cash box name and code from the current_sandoq form. A failure is shown,
            ' but the new record stays open.
            major.sandoq_info(sandoq_name, sandoq_code, My.Forms.current_sandoq)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        '#######################################
        sanad_creator(sanad_numm_lbl, "new", "برداشت نقدی از بانک", "")
        '#######################################
        take_date_tb.Focus()
    End Sub

    ''' <summary>
    ''' The empty-table check sits in a Try whose Catch is empty, so an error there falls through
    ''' into edit mode.
    ''' </summary>
    Private Sub edit_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_2_5_2.Click
        Try
            If Cyvoro2.bank_bardasht_naqdi.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        '#######################################
        major.butt_show_hide(m_2_5_3, True, m_2_5_2, True, m_2_5_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", BindingNavigator2, DataGridView1)
        ' The buttons switch to "new_edit" first, then editbutt opens the current row for editing.
        major.editbutt(Bank_bardasht_naqdiBindingSource, Cyvoro2.bank_bardasht_naqdi)
        '#######################################
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        take_date_tb.Focus()
    End Sub

    Private Sub delete_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_2_5_1.Click
        If Cyvoro2.bank_bardasht_naqdi.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        ' Nothing changes unless the user confirms with Yes.
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            '#######################################
            major.butt_show_hide(m_2_5_3, True, m_2_5_2, True, m_2_5_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", BindingNavigator2, DataGridView1)
            '#######################################
            major.deletebutt(Bank_bardasht_naqdiBindingSource, Cyvoro2.bank_bardasht_naqdi, Me.m_2_5_1)
            ' Panel4 is disabled so the detail fields cannot be edited while a delete waits for
            ' save or cancel.
            Panel4.Enabled = False
        End If
    End Sub

    Private Sub save_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles save_button.Click
        ' The checks run in order and stop at the first failure. Bank code uses Val, so "12abc"
        ' passes as 12 and "" fails as 0. Then come the receipt number, account number, date
        ' (through major.date_tester) and a nonzero amount.
        If m_2_5_1.Tag <> "del" Then
            '########################################################################################
            If Val(bank_code.Text) = 0 Then
                MsgBox("کاربر گرامی :نام بانک مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            '###############################################
            If fishTextEdit3.Text = "" Then
                MsgBox("کاربر گرامی :شماره فیش مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            '########################################################################################
            If account_num.Text = "" Then
                MsgBox("کاربر گرامی :شماره حساب مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            '########################################################################################
            If Not major.date_tester(take_date_tb.Text, "برداشت") Then Exit Sub


            '###############################################
            If major.dt_compute_to_double(Me.VarizTextBox.Value) = 0 Then
                MsgBox("کاربر گرامی : مبلغ برداشت مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        End If

        '########################################################################################
        '########################################################################################
        major.show_hide_progress(1)
        Try
            ' AllowNew gates the whole write. It is set back to False after every save attempt, so
            ' a later save writes only after something sets it True again.
            If Me.Bank_bardasht_naqdiBindingSource.AllowNew Then
                Me.Bank_bardasht_naqdiBindingSource.EndEdit()
                ' After EndEdit commits the current row, GetChanges returns Nothing when no row is
                ' added, changed or deleted. Pending state is then rejected and the user is told
                ' nothing was changed.
                If Me.Cyvoro2.bank_bardasht_naqdi.GetChanges Is Nothing Then
                    Me.Cyvoro2.bank_bardasht_naqdi.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                Else
                    ' The log is written before Update and AcceptChanges, while the rows still
                    ' carry their pending state, keyed by num.
                    major.log_writer(Me.Cyvoro2.bank_bardasht_naqdi, "num", "کد سند", "", Me.Text)
                    Me.Bank_bardasht_naqdiTableAdapter.Update(Me.Cyvoro2.bank_bardasht_naqdi)
                    Me.Cyvoro2.bank_bardasht_naqdi.AcceptChanges()
                    ' sanad_creator runs with "save" only after Update succeeds. An exception
                    ' jumps to the Catch and skips it, as well as the save dialog.
                    sanad_creator(sanad_numm_lbl, "save", "برداشت نقدی از بانک", "")
                    '#######################################
                    save_dialoge.ShowDialog()
                    '#######################################
                End If
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        '#######################################
        major.butt_show_hide(m_2_5_3, True, m_2_5_2, True, m_2_5_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", BindingNavigator2, DataGridView1)
        Bank_bardasht_naqdiBindingSource.AllowNew = False
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        major.show_hide_progress(2)
        '#######################################
    End Sub

    Private Sub cancel_button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        '#######################################
        major.butt_show_hide(m_2_5_3, True, m_2_5_2, True, m_2_5_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", BindingNavigator2, DataGridView1)
        ' cancelbutt discards the pending new, edit or delete through the binding source.
        major.cancelbutt(Bank_bardasht_naqdiBindingSource, Cyvoro2.bank_bardasht_naqdi)
        '#######################################
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        '#########################################################################################
    End Sub

    Private Sub f11ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            ' F11 reloads the table with only the rows for the current date, replacing what the
            ' grid showed.
            Me.Bank_bardasht_naqdiTableAdapter.FillBy_date(Me.Cyvoro2.bank_bardasht_naqdi, major.current_date_read(soft_title))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub f12ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            ' F12 reloads every row of the table.
            Me.Bank_bardasht_naqdiTableAdapter.Fill(Me.Cyvoro2.bank_bardasht_naqdi)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        '#######################################
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        ' Voucher from the current fields. The bank side is "112" followed by the bank code, so
        ' bank code 5 gives "1125 - بانک …". The cash box side is "101" followed by the cash box
        ' code. The same amount is passed for both sides. A non-numeric voucher label becomes 0
        ' through Val.
        sanad_acc(CInt(Val(sanad_numm_lbl.Text)), take_date_tb.Text, descTextEdit5.Text, _
                  "112" & bank_code.Text & " - بانک " & bank_name.Text, _
                  "101" & sandoq_code.Text & "-صندوق: " & sandoq_name.Text, _
                  "برداشت از ش حساب : " & account_num.Text & "- توسط " & tavassot_TextEdit4.Text & "- بابت : " & descTextEdit5.Text, _
                  "واریز نقدی به صندوق :" & sandoq_name.Text & "-بابت برداشت از بانک  : " & bank_name.Text, major.dt_compute_to_double(VarizTextBox.Value), _
                  major.dt_compute_to_double(VarizTextBox.Value), True, True)
        '#######################################
    End Sub

    Private Sub چاپرسیدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپرسیدToolStripMenuItem.Click
        '#######################################
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' Receipt from the current fields. The description joins bank, account, receipt number,
        ' purpose, handler and cash box, and the amount goes through Val.
        resid_rep(CInt(Val(sanad_numm_lbl.Text)), take_date_tb.Text, "برداشت از حساب بانک", "برداشت از حساب بانک : " & bank_name.Text & " - ش حساب " & account_num.Text & "ش فیش : " & fishTextEdit3.Text & " - بابت : " & descTextEdit5.Text & " -توسط: " & tavassot_TextEdit4.Text & "- واریز به صندوق: " & sandoq_name.Text, Val(VarizTextBox.Value))
        '#######################################
    End Sub

    Private Sub GggToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GggToolStripMenuItem.Click
        ' date1 and date2 point at dc's date_from and date_to controls before the dialog is shown,
        ' so their Text after OK holds the chosen range.
        Dim date1 As New System.Windows.Forms.Label
        Dim date2 As New System.Windows.Forms.Label
        Dim full_date1 As String
        Dim full_date2 As String
        Dim title As String

        ' A separate adapter and dataset hold the report rows, so the form's own table and grid
        ' are left unchanged.
        Dim Hadiii As New cyvoroTableAdapters.bank_bardasht_naqdiTableAdapter
        Dim Hadiii2 As New cyvoro
        '###############################################################
        date1 = dc.Controls.Item("date_from")
        date2 = dc.Controls.Item("date_to")
        dc.ShowDialog()
        '###############################################################
        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            '###############################################################
            full_date1 = date1.Text
            full_date2 = date2.Text
            '###############################################################
            major.show_hide_progress(1)
            Try
                Hadiii.FillBy_2date(Hadiii2.bank_bardasht_naqdi, full_date1, full_date2)
                ' An empty range closes the progress indicator before the message and exit, since
                ' the later closing call is skipped.
                If Hadiii2.bank_bardasht_naqdi.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : در تاریخ مورد نظر اطلاعاتی ثبت نشده است", MsgBoxStyle.Information, "")
                    Exit Sub
                End If
                Dim Npr As New olampus_ns.print_select
                full_date1 = "از تاریخ: " & full_date1
                full_date2 = "تا تاریخ: " & full_date2
                title = "نام کاربر: " & major.current_user_read("olampus")
                '####################################################################################################
                Npr.Tag = Hadiii2.bank_bardasht_naqdi.TableName & "@num<1100" & "@" & My.Settings.mainConnectionString & "@لیست برداشت نقدی از بانک @p" & _
                    "@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37" & "@" & full_date1 & "@" & full_date2 & "@" & title & "@True@ASC,num"
                ' Writes the report dataset to XML under the table name for the print form to use.
                major.grid_print_data_to_xml(Hadiii2, Hadiii2.bank_bardasht_naqdi.TableName)
                ' Stores this tutorial video path in setting slot 26 for "olampus".
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
                major.show_hide_progress(2)
                Npr.ShowDialog()
                '###############################################################
            Catch ex As Exception
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try
            major.show_hide_progress(2)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Fills the date field with the current date read for "olampus".
        take_date_tb.Text = major.current_date_read("olampus")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Plays a tutorial video from the path that major.pathh builds for the relative location.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p9p_3_10_vb_bank_variz.wmv"))
    End Sub
End Class
