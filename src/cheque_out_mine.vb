''' <summary>
''' A Windows form for keeping the cheques written against the customer account whose number is
''' shown in variz_bardasht_desk.account_num_tb. On load it fills bank_info and the
''' out_cheque_khodeman rows for that account. The new, edit and delete buttons (m_2_1_3_3,
''' m_2_1_3_2, m_2_1_3_1) or F2–F4 open a change, and save or cancel (F5/F6) closes it. State shared
''' between handlers rides on m_2_1_3_2.Tag ("edit" while editing), m_2_1_3_1.Tag (save skips
''' validation when it is "del") and orginal_mablaq. Save checks the cheque amount against the
''' account balance before the table adapter writes the rows back, and menu items print a dated
''' list, an accounting voucher or a receipt.
''' </summary>
Public Class cheque_out_mine
    ''' <summary>
    ''' Holds the cheque amount as it was when editing began. Save uses it so that only the change
    ''' in amount is charged against the balance, and cancel sets it back to 0.
    ''' </summary>
    Dim orginal_mablaq As Double = 0
    ''' <summary>
    ''' Each F-key shortcut calls the same handler as its button, and only while that button is
    ''' enabled, so shortcuts can never run a step that the current mode has disabled. Up and Down
    ''' send focus to the grid only while the new button is enabled.
    ''' </summary>
    Private Sub me_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.F2
                If m_2_1_3_3.Enabled = True Then
                    If m_2_1_3_3.Enabled = True Then
                        new_button_Click(sender, e)
                    End If
                End If
            Case Keys.F3
                If m_2_1_3_2.Enabled = True Then
                    edit_button_Click(sender, e)
                End If

            Case Keys.F4
                If m_2_1_3_1.Enabled = True Then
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
            Case Keys.F9
                f9Button2_Click(sender, e)
            Case Keys.Up
                If m_2_1_3_3.Enabled = True Then
                    DataGridView1.Focus()
                    DataGridView1.Select()
                End If
            Case Keys.Down
                If m_2_1_3_3.Enabled = True Then
                    DataGridView1.Focus()
                    DataGridView1.Select()
                End If
            Case Keys.Escape
                Me.Close()
            Case Else
        End Select
        ' Runs after every key, including keys already handled above, passing the panel, the
        ' active control and two colours to major.foco.
        major.foco(e, Me.main_Panel, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub me_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Saves the grid layout under the key "cheque_out_mine", the same key that me_Load
            ' reads it back from. Errors are ignored so that they never block closing.
            major.grid_sett_saver(DataGridView1, "cheque_out_mine")

        Catch ex As Exception

        End Try

        Try

            ' A modal form is left for its caller to release, and a modeless one is disposed here.
            If Modal Then e.Cancel = False Else Me.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub me_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            major.grid_sett_loader(DataGridView1, "cheque_out_mine", Me.Cyvoro.out_cheque_khodeman, True, Out_cheque_khodemanBindingSource)
            ' Shows amounts in the "n0" format, which has thousands separators and no decimals.
            Me.DataGridView1.Columns.Item("cheq_mablaq").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try

        major.show_hide_progress(1)
        Try
            Me.Bank_infoTableAdapter.Fill(Me.Cyvoro.bank_info)

            ' Val turns empty or non-numeric text into 0, so the filter then uses account 0. If
            ' the fill fails, the partly loaded rows are rejected and the error is shown.
            Me.Out_cheque_khodemanTableAdapter.FillBy_factor_code(Me.Cyvoro.out_cheque_khodeman, Val(variz_bardasht_desk.account_num_tb.Text), 1)
            Me.m_2_1_3_1.Tag = ""
        Catch ex As Exception
            major.msg(ex.ToString)
            Cyvoro.out_cheque_khodeman.RejectChanges()
            major.show_hide_progress(2)
        End Try
        major.show_hide_progress(2)
        mablaq_cheque.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
        menu_status1(Me.m_2_1_3_1, Me.m_2_1_3_2, Me.m_2_1_3_3)
        Me.ver_sub()
    End Sub
    Sub ver_sub()
        versioning_toolstrip_dropdownbutton(Me.print_button)

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Try
            bank_infoo.ShowDialog()
            Me.Bank_infoTableAdapter.Fill(Me.Cyvoro.bank_info)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Handles both Button2 and F9. The bank fields change only when the picker closes with OK, and
    ''' save later rejects a bank code whose Val is 0.
    ''' </summary>
    Private Sub f9Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            bank_select.ShowDialog()
            If bank_select.DialogResult = Windows.Forms.DialogResult.OK Then
                Me.bank_code.Text = Val(bank_select.bank_code.Text)
                Me.bank_name.Text = bank_select.bank_name.Text
                Me.account_num.Text = bank_select.acc_num_TextBox.Text
                register_date_tb.Focus()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub new_button_Click(sender As Object, e As EventArgs) Handles m_2_1_3_3.Click


        ' GetValueOrDefault turns a null max_num into 0, as happens on an empty table.
        Dim max_num As Integer = Out_cheque_khodemanTableAdapter.max_num().GetValueOrDefault()

        major.newbutt(Me.Out_cheque_khodemanBindingSource, Me.Cyvoro.out_cheque_khodeman, NumTextBox, max_num, 1001)
        major.butt_show_hide(m_2_1_3_3, True, m_2_1_3_2, True, m_2_1_3_1, True, save_button, True, cancel_button, True, main_Panel, True, "new_edit", DataGridView1, DataGridView1)

        major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, Me.System_timeLabel1, soft_title)
        Me.register_date_tb.Text = major.current_date_read(soft_title)
        ' The new row is tied to the current desk account through factor_code and
        ' Moshtari_codeTextBox, the same number me_Load filters by, and it starts with status code
        ' 1.
        Me.factor_code.Text = Val(variz_bardasht_desk.account_num_tb.Text)
        Me.status_textbox.Text = "ثبت موقت"
        Me.status_code.Text = 1
        Moshtari_codeTextBox.Text = Val(variz_bardasht_desk.account_num_tb.Text)
        Moshtari_nameTextBox.Text = variz_bardasht_desk.customer_lname_tb.Text & " - " & variz_bardasht_desk.customer_fnameTextBox10.Text
        sanad_creator(Me.Label13, "new", "خرج چک خودمان", "")
        ' Clearing the tag makes save run the balance check for a new cheque rather than the edit
        ' check.
        Me.m_2_1_3_2.Tag = ""
        Me.register_date_tb.Focus()
    End Sub

    Private Sub edit_button_Click(sender As Object, e As EventArgs) Handles m_2_1_3_2.Click
        Try
            ' With no rows loaded there is nothing to edit, so the form stays in browse mode.
            If Me.Cyvoro.out_cheque_khodeman.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "")
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        major.butt_show_hide(m_2_1_3_3, True, m_2_1_3_2, True, m_2_1_3_1, True, save_button, True, cancel_button, True, main_Panel, True, "new_edit", DataGridView1, DataGridView1)
        major.editbutt(Me.Out_cheque_khodemanBindingSource, Me.Cyvoro.out_cheque_khodeman)
        major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, Me.System_timeLabel1, soft_title)
        Me.m_2_1_3_2.Tag = "edit"
        ' The amount is captured before the user can change it, so save can compare the old amount
        ' with the new one.
        orginal_mablaq = major.dt_compute_to_double(Me.mablaq_cheque.Value)

    End Sub

    Private Sub delete_button_Click(sender As Object, e As EventArgs) Handles m_2_1_3_1.Click
        If Me.Cyvoro.out_cheque_khodeman.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "")
            Exit Sub
        End If

        ' Nothing changes unless the user answers Yes. After deleting, the panel is disabled so
        ' the removed row's fields cannot be edited.
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            major.butt_show_hide(m_2_1_3_3, True, m_2_1_3_2, True, m_2_1_3_1, True, save_button, True, cancel_button, True, main_Panel, True, "new_edit", DataGridView1, DataGridView1)

            major.deletebutt(Me.Out_cheque_khodemanBindingSource, Me.Cyvoro.out_cheque_khodeman, m_2_1_3_1)
            Me.main_Panel.Enabled = False
            Me.m_2_1_3_2.Tag = ""
        End If
    End Sub

    Private Sub save_button_Click(sender As Object, e As EventArgs) Handles save_button.Click
        Try
            ' All field and balance checks are skipped when m_2_1_3_1.Tag is "del". me_Load sets
            ' it to an empty string.
            If Me.m_2_1_3_1.Tag <> "del" Then
                If Val(Me.Moshtari_codeTextBox.Text) = 0 Then
                    MsgBox("کاربر گرامی :نام مشتری مشخص نشده است", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")
                    Exit Sub
                End If


                If Val(Me.bank_code.Text) = 0 Then
                    MsgBox("کاربر گرامی :نام بانک مشخص نشده است", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")
                    Exit Sub
                End If

                If major.date_tester(Me.register_date_tb.Text, "پرداخت") = False Then

                    Exit Sub
                End If
                If major.date_tester(Me.sarresid_date.Text, "سر رسید") = False Then

                    Exit Sub
                End If

                ' The checks run in this order: customer, bank, payment date, maturity date,
                ' amount. The first one that fails stops the save with its own message.
                If major.dt_compute_to_double(Me.mablaq_cheque.Value) = 0 Then
                    MsgBox("کاربر گرامی : مبلغ چک مشخص نشده است", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")
                    Exit Sub
                End If

                Dim mandeh_guri As New zaltatra.cyvoroTableAdapters.customer_listTableAdapter
                Dim mandeh As Double
                Dim mandeh_computed As Double

                Dim acc_num As Double = Val(variz_bardasht_desk.account_num_tb.Text)
                ' Reads the balance for the desk account, and a null result counts as 0.
                mandeh = mandeh_guri.mandeh_balance(acc_num).GetValueOrDefault()

                If Me.m_2_1_3_2.Tag = "edit" Then
                    ' In edit mode only, the balance is written through major.temp_integer2_write
                    ' before it is checked.
                    major.temp_integer2_write(mandeh.ToString, soft_title)


                    If orginal_mablaq = 0 Then
                        mandeh_computed = mandeh - (orginal_mablaq + major.dt_compute_to_double(Me.mablaq_cheque.Value))
                    Else
                        ' Only the difference is charged. For example, with a balance of 10000, an
                        ' original amount of 500 and a new amount of 700, the result is 10000 +
                        ' (500 − 700) = 9800, which must not fall below min_acc_balance.
                        mandeh_computed = mandeh + (orginal_mablaq - major.dt_compute_to_double(Me.mablaq_cheque.Value))

                    End If

                    If mandeh_computed < min_acc_balance(acc_num) Then
                        MsgBox("کاربر گرامی :مبلغ چک نباید از موجودی حساب  یا مسدودی حساب بیشتر باشد", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")
                        Exit Sub
                    End If
                Else
                    ' A new cheque must fit inside the balance minus the minimum. With a balance
                    ' of 1000 and a minimum of 200, 800 passes and 900 is rejected.
                    If Val(mablaq_cheque.Value) > (mandeh - min_acc_balance(acc_num)) Then
                        MsgBox("کاربر گرامی :مبلغ چک نباید از موجودی حساب یا مسدودی حساب بیشتر باشد", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")
                        Exit Sub

                    End If

                End If

            End If

        Catch ex As Exception
            ' An exception in the checks is reported and the save stops before the update
            ' below.
            major.msg(ex.ToString)
            Exit Sub
        End Try
        major.show_hide_progress(1)
        Try
            If Me.Out_cheque_khodemanBindingSource.AllowNew Then


                ' EndEdit commits the row being edited into the table. Without it, GetChanges
                ' would not see that row.
                Me.Out_cheque_khodemanBindingSource.EndEdit()

                If Me.Cyvoro.out_cheque_khodeman.GetChanges() IsNot Nothing Then
                    ' The log is written before Update, while the rows still carry their added,
                    ' modified or deleted state, which Update and AcceptChanges clear.
                    major.log_writer(Me.Cyvoro.out_cheque_khodeman, "num", "شماره سند", "", Me.Text)

                    Me.Out_cheque_khodemanTableAdapter.Update(Me.Cyvoro.out_cheque_khodeman)

                    Me.Cyvoro.out_cheque_khodeman.AcceptChanges()
                    ' The voucher step "save" runs only after the update succeeded.
                    sanad_creator(Me.Label13, "save", "خرج چک خودمان", "")

                Else
                    ' When nothing changed, any stray pending state is rejected and the user is
                    ' told there is nothing to save.
                    Me.Cyvoro.out_cheque_khodeman.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If


        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
100:

        ' The buttons return to browse mode even when the update above threw, because that
        ' exception is only shown.
        major.butt_show_hide(m_2_1_3_3, True, m_2_1_3_2, True, m_2_1_3_1, True, save_button, True, cancel_button, True, main_Panel, True, "save_cancel", DataGridView1, DataGridView1)
        Me.Out_cheque_khodemanBindingSource.AllowNew = False
        major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, Me.System_timeLabel1, soft_title)
        major.show_hide_progress(2)
        Me.m_2_1_3_2.Tag = ""
    End Sub


    Private Sub cancel_button_Click(sender As Object, e As EventArgs) Handles cancel_button.Click
        major.butt_show_hide(m_2_1_3_3, True, m_2_1_3_2, True, m_2_1_3_1, True, save_button, True, cancel_button, True, main_Panel, True, "save_cancel", DataGridView1, DataGridView1)

        major.cancelbutt(Me.Out_cheque_khodemanBindingSource, Me.Cyvoro.out_cheque_khodeman)
        major.user_info(Me.Operator_numLabel1, Me.System_dateLabel1, Me.System_timeLabel1, soft_title)
        Me.m_2_1_3_2.Tag = ""
        ' Resets the edit amount so that a later edit or save does not reuse an amount captured
        ' for the cancelled row.
        orginal_mablaq = 0
    End Sub


    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' The print button and the minimize box are hidden only while the dialog is open.
            ' Disposing the default form instance afterwards means the next reference gets a fresh
            ' one.
            bank_infoo.print_button.Visible = False
            bank_infoo.MinimizeBox = False
            bank_infoo.ShowDialog()
            bank_infoo.print_button.Visible = True
            bank_infoo.Dispose()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Sets the maturity date to the current date read through major.current_date_read.
        sarresid_date.Text = major.current_date_read(soft_title)
    End Sub

    Private Sub GggToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GggToolStripMenuItem.Click
        Dim from_date As String
        Dim to_date As String
        Dim user_name As String

        Dim date_from As New Label
        Dim date_to As New Label

        Dim Out_cheque_khodemanTableAdapter1 As New zaltatra.cyvoroTableAdapters.out_cheque_khodemanTableAdapter
        ' Uses a separate dataset and adapter so that printing does not disturb the rows bound to
        ' the grid.
        Dim cyvoro_temp As New zaltatra.cyvoro

        ' The labels are looked up by name in dc before it opens, and their text is read only
        ' after it closes with OK.
        date_from = dc.Controls.Item("date_from")
        date_to = dc.Controls.Item("date_to")


        dc.ShowDialog()
        If dc.DialogResult = DialogResult.OK Then
            from_date = date_from.Text
            to_date = date_to.Text


            major.show_hide_progress(1)

            Try

                Out_cheque_khodemanTableAdapter1.FillBy_fcode_datee(cyvoro_temp.out_cheque_khodeman, Val(variz_bardasht_desk.account_num_tb.Text), 1, from_date, to_date)

                ' With no cheques for this account in the chosen date range, the progress
                ' indicator is hidden and nothing is printed.
                If cyvoro_temp.out_cheque_khodeman.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری چک پرداختی ثبت نشده است", MsgBoxStyle.Information, "")

                    Exit Sub
                End If
                Dim print_select As New olampus_ns.print_select

                from_date = "از تاریخ: " & from_date
                to_date = "تا تاریخ: " & to_date
                user_name = "نام کاربر: " & major.current_user_read("olampus")
                ' The print settings go to print_select as one '@'-separated string: table name,
                ' the filter "num<1100", connection string, title, permission flag, date range,
                ' user name and the sort "ASC,num".
                print_select.Tag = cyvoro_temp.out_cheque_khodeman.TableName & "@num<1100@" &
                My.Settings.mainConnectionString & "@لیست چک های پرداختی به مشتری @" &
                "p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & from_date & "@" & to_date & "@" & user_name & "@True@ASC,num"
                ' The fetched rows are written out as XML before the print dialog opens.
                major.grid_print_data_to_xml(cyvoro_temp, cyvoro_temp.out_cheque_khodeman.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
                major.show_hide_progress(2)
                print_select.ShowDialog()

            Catch ex As Exception
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try
            major.show_hide_progress(2)

        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Dim discription As String
        Dim tafzili As String

        ' The description joins customer, bank, account number, sheet number and maturity date,
        ' separated by " - ".
        discription = "پرداخت چک به " & Me.Moshtari_nameTextBox.Text & " - " &
                            "از بانک: " & Me.bank_name.Text & " - " &
                            "شماره حساب : " & Me.account_num.Text & " -" &
                            "شماره برگه: " & Me.TextBox3.Text & " - " &
                          "سررسید: " & Me.sarresid_date.Text
        tafzili = "دریافت چک"
        ' Posts a voucher numbered from Label13. The two account strings are built from a "100"
        ' prefix plus the customer code and a fixed "108" entry, and the cheque amount is passed
        ' twice.
        sanad_acc(Val(Me.Label13.Text), Me.register_date_tb.Text, Me.TextBox1.Text,
                  "100" & Me.Moshtari_codeTextBox.Text & " - مشتریان - " & Me.Moshtari_nameTextBox.Text,
                  "108 - اسنادپرداختنی ",
                                          tafzili,
                  discription, major.dt_compute_to_double(Me.mablaq_cheque.Value),
                  major.dt_compute_to_double(Me.mablaq_cheque.Value), True, False)
    End Sub

    Private Sub چاپرسیدToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles چاپرسیدToolStripMenuItem.Click
        Dim receipt_text As String
        ' Uses the same text as the voucher description plus the purpose from TextBox1.
        receipt_text = "پرداخت چک به " & Me.Moshtari_nameTextBox.Text & " - " &
                            "از بانک: " & Me.bank_name.Text & " - " &
                            "شماره حساب : " & Me.account_num.Text & " -" &
                            "شماره برگه: " & Me.TextBox3.Text & " - " &
                          "سررسید: " & Me.sarresid_date.Text & " - بابت: " &
                          Me.TextBox1.Text
        ' The receipt number comes from Val of Label13, so a label holding no number gives 0.
        resid_rep(Val(Me.Label13.Text), Me.register_date_tb.Text, "پرداخت چک به مشتری",
                  receipt_text,
                  Val(Me.mablaq_cheque.Value))
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Opens the tutorial video through major.movie_player, using a path built by major.pathh.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p4p_3_4_vb_give_cheque.wmv"))
    End Sub
End Class
