' Records cash deposits from a cash box into a bank account, backed by the bank_variz_naqdi table
' of the Cyvoro dataset through Bank_variz_naqdiBindingSource and its table adapter. Function keys
' are routed by the KeyDown handler to the same handlers as the toolbar buttons. New, edit and
' delete switch the form into "new_edit" mode with major.butt_show_hide. Save and cancel switch it
' back to "save_cancel". The binding source's AllowNew flag and the "del" tag on m_2_4_1 decide
' what the save handler does, and the print handlers build their text from the values currently
' shown in the fields.
Imports olampus_ns

Public Class bank_variz_naqdi

    ''' <summary>
    ''' Saves the grid layout under the form's Name, then disposes the form. Each step has its own
    ''' Try, so a layout failure is ignored and does not stop the Dispose.
    ''' </summary>
    Private Sub bank_variz_naqdi_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView1, Name)
        Catch ex As Exception

        End Try

        Try
            MyBase.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub bank_variz_naqdi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Each edit shortcut runs its handler only while its button is enabled, so a key cannot
        ' act in a mode where the button is off. F7, F8, F11 and F12 have no such check.
        Select Case e.KeyCode
            Case Keys.F2
                If m_2_4_3.Enabled = True Then
                    If m_2_4_3.Enabled = True Then
                        new_button_Click(sender, e)
                    End If
                End If
            Case Keys.F3
                If m_2_4_2.Enabled = True Then
                    edit_button_Click(sender, e)
                End If
            Case Keys.F4
                If m_2_4_1.Enabled = True Then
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
                print_button.ShowDropDown()
            Case Keys.F8
                f8Button3_Click(sender, e)
            Case Keys.F11
                f11ToolStripButton2_Click(sender, e)
            Case Keys.F12
                f12ToolStripButton3_Click(sender, e)

            Case Keys.Escape
                Close()

            ' Up and Down are matched but do nothing here, so they fall through to the major.foco
            ' call below like every other key.
            Case Keys.Up
            Case Keys.Down

        End Select

        ' Runs for every key, including after Escape has called Close.
        major.foco(e, Panel4, ActiveControl, Color.White, Color.FromArgb(255, 255, 192))

    End Sub


    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            major.grid_sett_loader(DataGridView1, Name, Cyvoro.bank_variz_naqdi, True, Bank_variz_naqdiBindingSource)
            ' The "n0" format shows the deposit amount with group separators and no decimals, for
            ' example 1500000 as "1,500,000" under a comma-grouping culture.
            DataGridView1.Columns("variz_mblaq").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try

        ' major.show_hide_progress(1) shows the progress indicator and (2) hides it; every handler
        ' that calls the first also calls the second on each exit path.
        major.show_hide_progress(1)
        Try
            ' The form opens in "save_cancel" mode with pending table changes cancelled.
            major.butt_show_hide(m_2_4_3, True, m_2_4_2, True, m_2_4_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", BindingNavigator2, DataGridView1)
            major.cancelbutt(Bank_variz_naqdiBindingSource, Cyvoro.bank_variz_naqdi)

            major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
            ' Clearing the tag means save_button_Click runs its full validation until a delete
            ' sets the tag to "del".
            m_2_4_1.Tag = ""
            VarizTextBox.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
        Catch ex As Exception
            major.msg(ex.ToString)
            Cyvoro.bank_variz_naqdi.RejectChanges()
            major.show_hide_progress(2)

        End Try
        major.show_hide_progress(2)
        ' Sets the enabled state of the new, edit and delete items, and ver_sub then configures
        ' the print drop-down.
        menu_status1(m_2_4_1, m_2_4_2, m_2_4_3)

        ver_sub()

    End Sub
    Sub ver_sub()

        versioning_toolstrip_dropdownbutton(print_button)

    End Sub


    ''' <summary>
    ''' On OK from the bank picker, copies its code, name and account number into this form and
    ''' moves focus to the date. A cancelled picker leaves the fields unchanged, and errors are
    ''' ignored.
    ''' </summary>
    Private Sub f8Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            bank_select.ShowDialog()
            If bank_select.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Val keeps only the leading numeric part. "00123" becomes 123, so leading zeros
                ' in the bank code are lost.
                bank_code.Text = Val(bank_select.bank_code.Text)
                bank_name.Text = bank_select.bank_name.Text
                account_num.Text = bank_select.acc_num_TextBox.Text
                take_date_tb.Focus()
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub new_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_4_3.Click

        ' newbutt gets the current MAX(num) of the table, read from the database over the main
        ' connection string, together with NumTextBox and 1001.
        major.newbutt(Bank_variz_naqdiBindingSource, Cyvoro.bank_variz_naqdi, NumTextBox, major.sql_agre_query(Cyvoro.bank_variz_naqdi.TableName, "MAX(num)", "", My.Settings.mainConnectionString, 0), 1001)
        major.butt_show_hide(m_2_4_3, True, m_2_4_2, True, m_2_4_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", BindingNavigator2, DataGridView1)

        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        ' A new record starts with today's date and with the cash box from major.sandoq_info. A
        ' failure there is shown but does not stop the new record.
        take_date_tb.Text = major.current_date_read(soft_title)


        Try
            major.sandoq_info(sandoq_name, sandoq_code, current_sandoq)
        Catch ex As Exception
            major.msg(ex.ToString)

        End Try

        ' sanad_creator gets "new" here and "save" after a successful save, both with the same
        ' description text.
        sanad_creator(sanad_numm_lbl, "new", "واریز نقدی به بانک", "")
        take_date_tb.Focus()
    End Sub

    Private Sub edit_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_4_2.Click

        Try
            ' An empty table stops the edit with a message. If the count check throws, the error
            ' is ignored and the edit goes ahead.
            If Cyvoro.bank_variz_naqdi.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        major.butt_show_hide(m_2_4_3, True, m_2_4_2, True, m_2_4_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", BindingNavigator2, DataGridView1)
        major.editbutt(Bank_variz_naqdiBindingSource, Cyvoro.bank_variz_naqdi)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)

    End Sub

    Private Sub delete_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_4_1.Click
        If Cyvoro.bank_variz_naqdi.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If


        ' Answering No changes nothing.
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            major.butt_show_hide(m_2_4_3, True, m_2_4_2, True, m_2_4_1, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", BindingNavigator2, DataGridView1)
            major.deletebutt(Bank_variz_naqdiBindingSource, Cyvoro.bank_variz_naqdi, m_2_4_1)
            ' The input panel is disabled after the mode switch, so the fields of the row being
            ' deleted stay read-only until save or cancel.
            Panel4.Enabled = False
        End If
    End Sub

    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        ' A pending delete skips validation and goes straight to saving. Otherwise the first
        ' failing check shows a message and exits without leaving edit mode.
        If m_2_4_1.Tag <> "del" Then


            If Val(bank_code.Text) = 0 Then
                MsgBox("کاربر گرامی :نام بانک مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            If fish_numTextEdit3.Text = "" Then
                MsgBox("کاربر گرامی :شماره فیش مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            If account_num.Text = "" Then
                MsgBox("کاربر گرامی :شماره حساب مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If


            If major.date_tester(take_date_tb.Text, "واریز") = False Then
                Exit Sub
            End If

            If major.dt_compute_to_double(VarizTextBox.Value) = 0 Then
                MsgBox("کاربر گرامی : مبلغ واریز مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            ' When balance checking is on for this form, the deposit must not exceed the cash box
            ' balance plus the amount already stored for this num. For example, with a balance of
            ' 5,000,000 and a stored amount of 2,000,000, changing it to 6,000,000 gives 1,000,000
            ' and passes, while 8,000,000 gives -1,000,000 and is rejected.
            If alm_barresi_mojoodi_enable(Me.Name) = True Then

                Dim ces As Double
                ces = mojodi_felli_save_button(Val(major.sandoq_num_read(current_sandoq)), Me.Name)

                Dim orginal_mablagh As Double = 0
                orginal_mablagh = orginal_mablaq(Cyvoro.bank_variz_naqdi.TableName, "variz_mblaq", Val(NumTextBox.Text))


                If ces + orginal_mablagh - Val(VarizTextBox.Value) < 0 Then
                    MsgBox("مبلغ برداشت شده از موجودی صندوق بیشتر می باشد." & vbCrLf & "موجودی فعلی صندوق = " & major.format_number(ces.ToString) & "ریال")

                    Exit Sub
                End If
            End If

        End If


        major.show_hide_progress(1)
        Try
            ' Nothing is written unless AllowNew is True. EndEdit pushes the bound fields into the
            ' table first, so GetChanges can see them.
            If Bank_variz_naqdiBindingSource.AllowNew = True Then
                Bank_variz_naqdiBindingSource.EndEdit()
                If Cyvoro.bank_variz_naqdi.GetChanges() IsNot Nothing Then
                    '-------------------------------------------------------------------------------------------ghesmate vorodie eslhe field
                    major.log_writer(Cyvoro.bank_variz_naqdi, "num", "کد سند", "", Text)
                    Bank_variz_naqdiTableAdapter.Update(Cyvoro.bank_variz_naqdi)
                    Cyvoro.bank_variz_naqdi.AcceptChanges()

                    sanad_creator(sanad_numm_lbl, "save", "واریز نقدی به بانک", "")

                    save_dialoge.ShowDialog()
                Else
                    ' With no pending changes, any partial edit is rolled back and the user is
                    ' told there is nothing to save.
                    Cyvoro.bank_variz_naqdi.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
100:
        ' Runs even after an error: the form returns to "save_cancel" mode and AllowNew is set to
        ' False, so pressing F5 again does nothing until AllowNew is True again.
        major.butt_show_hide(m_2_4_3, True, m_2_4_2, True, m_2_4_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", BindingNavigator2, DataGridView1)
        Bank_variz_naqdiBindingSource.AllowNew = False
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        major.show_hide_progress(2)

    End Sub

    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        ' Leaves edit mode and hands the binding source and table to major.cancelbutt.
        major.butt_show_hide(m_2_4_3, True, m_2_4_2, True, m_2_4_1, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", BindingNavigator2, DataGridView1)
        major.cancelbutt(Bank_variz_naqdiBindingSource, Cyvoro.bank_variz_naqdi)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
    End Sub

    Private Sub f11ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try

            ' ClearBeforeFill is True, so after a successful fill the table holds only rows dated
            ' today. Errors are shown to the user.
            Bank_variz_naqdiTableAdapter.FillBy_date(Cyvoro.bank_variz_naqdi, major.current_date_read(soft_title))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub f12ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            ' Reloads the whole table, replacing a date-filtered view from F11.
            Bank_variz_naqdiTableAdapter.Fill(Cyvoro.bank_variz_naqdi)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Fills the date field with the current date read with "olampus" instead of soft_title.
        take_date_tb.Text = major.current_date_read("olampus")
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The guard checks only that the grid has rows. The voucher itself is built from the field
        ' values currently shown.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' Each account label is a fixed prefix joined to a code, for example bank code "5" gives
        ' "1125 - بانک " and the bank name. The deposit amount is passed twice.
        sanad_acc(Val(sanad_numm_lbl.Text), take_date_tb.Text, descTextEdit5.Text, "112" & bank_code.Text & " - بانک " & bank_name.Text, ("101" & sandoq_code.Text & "-صندوق: " & sandoq_name.Text), ("واریز به ش حساب : " & account_num.Text & "- توسط " & tavassot_TextEdit4.Text & "- بابت : " & descTextEdit5.Text), ("برداشت نقدی از صندوق :" & sandoq_name.Text & "-بابت واریز به بانک  : " & bank_name.Text), major.dt_compute_to_double(VarizTextBox.Value), major.dt_compute_to_double(VarizTextBox.Value), True, False)
    End Sub

    Private Sub چاپرسیدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپرسیدToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        ' The receipt text joins bank, account, slip number, description, depositor and cash box.
        ' The amount goes through Val, not dt_compute_to_double.
        resid_rep(Val(sanad_numm_lbl.Text), take_date_tb.Text, "واریز بحساب نقدی", "واریز نقدی به بانک: " & bank_name.Text & " - ش حساب " & account_num.Text & "ش فیش : " & fish_numTextEdit3.Text & " - بابت : " & descTextEdit5.Text & " -توسط: " & tavassot_TextEdit4.Text & "- برداشت از صندوق: " & sandoq_name.Text, Val(VarizTextBox.Value))
    End Sub

    Private Sub GggToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GggToolStripMenuItem.Click
        Dim date_start As String
        Dim date_end As String
        Dim s3 As String

        Dim date_from As New Label
        Dim date_to As New Label
        Dim tarikh_select_pic1 As zaltatra.cyvoroTableAdapters.bank_variz_naqdiTableAdapter = New zaltatra.cyvoroTableAdapters.bank_variz_naqdiTableAdapter()
        Dim tarikh_select_ds As New cyvoro

        ' The two new Labels are replaced by the dialog's own date_from and date_to controls, so
        ' their text is read after the dialog closes.
        date_from = dc.Controls("date_from")
        date_to = dc.Controls("date_to")

        dc.ShowDialog()

        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            date_start = date_from.Text
            date_end = date_to.Text

            major.show_hide_progress(1)
            Try

                ' Fills a separate dataset through a new adapter, so the form's own table and grid
                ' are not changed. An empty result hides the progress before the message and
                ' exits.
                tarikh_select_pic1.FillBy_2_date(tarikh_select_ds.bank_variz_naqdi, date_start, date_end)
                If tarikh_select_ds.bank_variz_naqdi.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : در تاریخ مورد نظر اطلاعاتی ثبت نشده است", MsgBoxStyle.Information, "")
                    Exit Sub
                End If


                Dim obj1 As New print_select

                date_start = "از تاریخ: " & date_start

                date_end = "تا تاریخ: " & date_end

                s3 = "نام کاربر: " & major.current_user_read("olampus")

                ' The print dialog reads an "@"-separated Tag: table name, filter, connection
                ' string, title, "p", permission flag with 37, the two date labels, user, "True",
                ' and sort order.
                obj1.Tag = tarikh_select_ds.bank_variz_naqdi.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@لیست واریزی های نقد به بانک @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & date_start & "@" & date_end & "@" & s3 & "@True@ASC,num"

                ' The report rows are written out as XML before the print dialog opens.
                major.grid_print_data_to_xml(tarikh_select_ds, tarikh_select_ds.bank_variz_naqdi.TableName)

                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")


                ' The progress is hidden before the modal dialog opens so that it does not stay
                ' visible while the dialog is up.
                major.show_hide_progress(2)

                obj1.ShowDialog()
            Catch ex As Exception
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try

            major.show_hide_progress(2)

        End If
    End Sub


    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        ' Plays a tutorial video whose relative path is resolved through major.pathh.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p8p_3_9_vb_bank_bardasht.wmv"))
    End Sub
End Class
