''' <summary>
''' A Windows form for keeping the bank list, with records that have a number, bank name, account
''' number, register date and an opening balance, held in Cyvoro.bank_info and shown through
''' Bank_infoBindingSource in DataGridView1. On load it restores the grid layout, fills the table
''' and puts the buttons into browse state. New, edit and delete put the form into an edit state
''' through major.butt_show_hide with "new_edit". Save or cancel then writes or discards the pending
''' rows and returns it to "save_cancel". The delete button's Tag and the del_bank_code field carry
''' a pending delete from the delete click to the save click, where a bank that still has recorded
''' documents is refused.
''' </summary>
Public Class bank_infoo

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' Each function-key shortcut fires only while its matching button or menu item is
                ' enabled, so the keyboard follows the same gating as the mouse in every form
                ' state.
                If m_1_7_3.Enabled = True Then
                    new_button_Click(sender, e)
                End If
            Case Keys.F3
                If m_1_7_2.Enabled = True Then
                    edit_button_Click(sender, e)
                End If
            Case Keys.F4
                If m_1_7_1.Enabled = True Then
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
            Case Keys.F7
                print_button_Click(sender, e)
            ' Up and Down both move focus into the grid, so the arrow keys always browse rows
            ' rather than move between edit fields.
            Case Keys.Up
                DataGridView1.Select()
                DataGridView1.Focus()
            Case Keys.Down
                DataGridView1.Select()
                DataGridView1.Focus()
            Case Keys.Escape
                Me.Close()
        End Select
        ' This runs for every key after the Select, including Escape after Close.
        major.foco(e, Panel4, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The grid layout is saved under the form's Name, and the load handler reads it back
            ' under the same key; any failure here is ignored so closing is never blocked.
            Call major.grid_sett_saver(Me.DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Call major.grid_sett_loader(Me.DataGridView1, Me.Name, Me.Cyvoro.bank_info, True, Me.Bank_infoBindingSource)
            ' "n0" shows the opening balance with group separators and no decimals, for example
            ' 1500000 as 1,500,000.
            Me.DataGridView1.Columns("first_mojoodi").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try
        ' The fill runs outside the Try, so a failure here is not caught by this handler.
        Bank_infoTableAdapter.Fill(Cyvoro.bank_info)
        Call major.show_hide_progress(1)
        Try
            Call major.butt_show_hide(m_1_7_3, True, m_1_7_2, True, m_1_7_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", Me.DataGridView1, Me.DataGridView1)
            Call major.cancelbutt(Bank_infoBindingSource, Cyvoro.bank_info)
            Call major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, System_timeLabel1, soft_title)
            Me.m_1_7_1.Tag = ""
        Catch ex As Exception
            major.msg(ex.ToString)
            ' On a setup failure the pending edits are dropped and the progress display is closed;
            ' the second show_hide_progress(2) below then runs as well.
            Cyvoro.bank_info.RejectChanges()
            Call major.show_hide_progress(2)
        End Try
        Call major.show_hide_progress(2)
        first_mojoodi_tb.ValueChangedBehavior = 1
        Call public_objects.menu_status1(m_1_7_1, m_1_7_2, m_1_7_3)
    End Sub

    Private Sub new_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_1_7_3.Click
        ' The number from max_num_calc over the bank_info table is converted with CInt and handed
        ' to newbutt to seed the new record's number.
        Dim install_di As Int32 = CInt(major.max_num_calc(Cyvoro.bank_info.TableName, "", My.Settings.mainConnectionString2, 0))
        Call major.newbutt(Bank_infoBindingSource, Cyvoro.bank_info, NumTextBox, install_di, 1001)
        Call major.butt_show_hide(m_1_7_3, True, m_1_7_2, True, m_1_7_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", Me.DataGridView1, Me.DataGridView1)
        Call major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, System_timeLabel1, soft_title)
        register_date_tb.Text = major.current_date_read(soft_title)
        bank_name_tb.Focus()
    End Sub

    Private Sub edit_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_1_7_2.Click
        Try
            ' On an empty table the edit is refused before the form changes state, so no edit mode
            ' is entered.
            If Cyvoro.bank_info.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        Call major.butt_show_hide(m_1_7_3, True, m_1_7_2, True, m_1_7_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", Me.DataGridView1, Me.DataGridView1)
        Call major.editbutt(Bank_infoBindingSource, Cyvoro.bank_info)
        Call major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, System_timeLabel1, soft_title)
    End Sub
    ''' <summary>
    ''' This holds the code of the bank being deleted between the delete click and the later save
    ''' click, which checks that bank's documents.
    ''' </summary>
    Dim del_bank_code As Int32
    Private Sub delete_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_1_7_1.Click
        If Cyvoro.bank_info.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            ' Val reads the leading number of the text, so an empty or non-numeric box gives 0.
            Dim bank_code As Int32 = CInt(Val(NumTextBox.Text))
            del_bank_code = bank_code

            Call major.butt_show_hide(m_1_7_3, True, m_1_7_2, True, m_1_7_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", Me.DataGridView1, Me.DataGridView1)
            Call major.deletebutt(Bank_infoBindingSource, Cyvoro.bank_info, Me.m_1_7_1)
            ' The edit panel is disabled so that only save or cancel can follow a delete.
            Me.Panel4.Enabled = False
        End If
    End Sub

    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click

        ' "del" marks a pending delete; load, save and cancel all reset the Tag to "".
        If m_1_7_1.Tag = "del" Then
            Dim dt_traz_1_1 As New cyvoro.traznameh_dtDataTable
            ' Each count covers the range from the fixed start date up to the current date for
            ' del_bank_code.
            Dim candidate_1 As Double = calc_bank_bardasht_asnad_count("1301/1/01", major.current_date_read("olampus"), False, del_bank_code, False)
            Dim candidate_2 As Double = calc_bank_variz_asnad_count("1301/1/01", major.current_date_read("olampus"), False, del_bank_code, False)
            Dim candidate_3 As Double = calc_bank_out_cheque_asnad_count("1301/1/01", major.current_date_read("olampus"), False, del_bank_code, False)
            Dim total As Double = candidate_1 + candidate_2 + candidate_3
            ' A sum above zero blocks the delete, for example 0 withdrawals, 2 deposits and 0
            ' cheques. Exit Sub leaves the form in edit state with the Tag still "del", so the
            ' user must cancel.
            If total > 0 Then
                MsgBox("کاربر گرامی: بانک مورد نظر تعدادی سند ثبت شده دارد نمی توانید آنرا حذف کنید" & Chr(13) & Chr(10) & _
                       "تعداد برداشت نقدی: " & candidate_1.ToString & "عدد" & Chr(13) & Chr(10) & _
                       "تعداد واریز نقدی: " & candidate_2.ToString & "عدد" & Chr(13) & Chr(10) & _
                       "تعداد چک پرداختی خودمان به مشتری: " & candidate_3.ToString & "عدد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Else
            ' Or evaluates both sides; either empty field blocks the save of a new or edited row.
            If bank_name_tb.Text = "" Or acc_num_tb.Text = "" Then
                MsgBox("کاربر گرامی :نام بانک و یا شماره حساب مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            If major.date_mask_is_full(register_date_tb.Text) = False Then
                MsgBox("کاربر گرامی: تاریخ اول دوره به درستی وارد نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        End If

        major.show_hide_progress(1)
        Try
            If Bank_infoBindingSource.AllowNew = True Then
                Me.Bank_infoBindingSource.EndEdit()

                ' GetChanges returns Nothing when no row is added, modified or deleted. In that
                ' case the pending state is rolled back and the user is told nothing changed.
                If Cyvoro.bank_info.GetChanges() IsNot Nothing Then

                    ' The log is written while the rows still carry their pending states, before
                    ' Update and AcceptChanges clear them.
                    Call major.log_writer(Cyvoro.bank_info, "num", "کد بانک", "", Me.Text)
                    Me.Bank_infoTableAdapter.Update(Cyvoro.bank_info)
                    Cyvoro.bank_info.AcceptChanges()
                    save_dialoge.ShowDialog()
                Else
                    Cyvoro.bank_info.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
100:
        ' These reset steps run whether the save succeeded, failed or found no changes, and they
        ' return the form to browse state.
        Call major.butt_show_hide(m_1_7_3, True, m_1_7_2, True, m_1_7_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", Me.DataGridView1, Me.DataGridView1)
        Bank_infoBindingSource.AllowNew = False
        Call major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, System_timeLabel1, soft_title)
        major.show_hide_progress(2)
        Me.m_1_7_1.Tag = ""
    End Sub

    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        Call major.butt_show_hide(m_1_7_3, True, m_1_7_2, True, m_1_7_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", Me.DataGridView1, Me.DataGridView1)
        ' Cancel restores browse state and hands the binding source and table to cancelbutt,
        ' clearing any pending delete mark.
        Call major.cancelbutt(Bank_infoBindingSource, Cyvoro.bank_info)
        Me.m_1_7_1.Tag = ""
    End Sub
    Private Sub print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
        ' An empty grid stops printing before the print form is created.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim print_select_form As New olampus_ns.print_select

        Dim title_1 As String = "تاریخ گزارش: " & major.current_date_read("olampus")
        Dim title_2 As String = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        Dim title_3 As String = "نام کاربر: " & major.current_user_read("olampus")
        print_select_form.Tag = Me.Cyvoro.bank_info.TableName & "@num<1100@" & _
        My.Settings.mainConnectionString & "@ لیست بانک ها @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & title_1 & "@" & title_2 & "@" & title_3 & "@True@ASC,num"
        ' The grid data is written out as XML before the print dialog opens.
        Call major.grid_print_data_to_xml(Cyvoro, Me.Cyvoro.bank_info.TableName)
        Call major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        print_select_form.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' This fills the register date with the current date read for "olampus".
        register_date_tb.Text = major.current_date_read("olampus")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p18p_2_18_input_data_bank.wmv"))
    End Sub

End Class
