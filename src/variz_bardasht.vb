''' <summary>
''' Records, edits, deletes and prints cash entries in the givtake table for the one account whose
''' number and status are shown on variz_bardasht_desk, and keeps a projected balance in
''' mojoodi_money while amounts are typed. The toolbar buttons, or F2 to F6, run a mode cycle: new
''' or edit opens GroupBox1 and enables save, then save or cancel closes it again, while the Tag of
''' m_2_1_1_1 carries the mode ("edit", "del" or empty) into validator, calc and save_butt_Click.
''' For a new row the starting balance comes from Customer_listTableAdapter.mandeh_balance and is
''' parked in shared temp storage, which calc reads back as its baseline. In edit mode calc and save
''' instead query the balance again and apply the difference from the amounts captured when editing
''' began. The combo index picks the live amount box (0 or none for VarizTextBox, 1 for
''' BardashtTextBox), and the same index picks the receipt and voucher layout when printing.
''' </summary>
Public Class variz_bardasht

    ''' <summary>
    ''' Amounts of the edited row as they stood when edit_butt_Click ran. calc and save_butt_Click
    ''' use them to turn the balance, which already includes the old amount, into the balance after
    ''' the change. Both start at 0 and only edit_butt_Click sets them.
    ''' </summary>
    Dim original_variz_cash As Double = 0
    Dim original_bardasht_cash As Double = 0

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_1_1_3.Click
        ' The next document number comes from the table's current maximum and is handed to newbutt
        ' together with the binding source and table.
        Dim max_number As Long? = GivtakeTableAdapter.max_num()
        public_objects.major.newbutt(GivtakeBindingSource, Cyvoro.givtake, NumLabel1, max_number.GetHashCode, 1001)
        public_objects.major.butt_show_hide(m_2_1_1_3, True, m_2_1_1_2, True, m_2_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", BindingNavigator2, DataGridView1)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
        GroupBox1.Enabled = True
        ' Copies the account number and name into the controls that the receipt and voucher
        ' printers read, so printing uses the values as they were when the entry began.
        Account_num_asli.Text = Account_numTextBox.Text
        L_nameTextBoxasli.Text = L_nameTextBox.Text
        public_objects.major.combobox_reset(AmalkardComboBox, 0)

        ' The serial continues per account. The value is the account's highest serial plus 1, so a
        ' max of 7 gives 8. When the account has no rows the Nothing result makes the comparison
        ' Nothing, which If treats as False, so the serial starts at 1.
        Dim max_serial_number As Long? = GivtakeTableAdapter.serial_max(Val(variz_bardasht_desk.account_num_tb.Text))
        If max_serial_number > 0 Then
            SerialTextBox.Value = max_serial_number + 1
        Else
            SerialTextBox.Value = 1

        End If

        register_date_tb.Text = public_objects.major.current_date_read(public_objects.soft_title)
        m_2_1_1_1.Tag = ""
        Dim account_num As Integer = Val(variz_bardasht_desk.account_num_tb.Text)
        ' The current balance is written to temp storage and read straight back into
        ' mojoodi_money. calc later reads the same stored value as the base to which it adds the
        ' deposit and from which it subtracts the withdrawal, so it must be stored before any
        ' amount changes.
        Dim mablagh_mojoodi As Long? = Customer_listTableAdapter.mandeh_balance(account_num)
        public_objects.major.temp_integer2_write(mablagh_mojoodi, public_objects.soft_title)
        mojoodi_money.Value = public_objects.major.temp_integer2_read(public_objects.soft_title)
        '28/12/94
        Try
            ' Fills sandoq_name, sandoq_code and current_sandoq. The receipt printers use the
            ' first two and validator uses current_sandoq to read the cash box balance. A failure
            ' is only reported, so the entry continues with whatever those controls already hold.
            public_objects.major.sandoq_info(sandoq_name, sandoq_code, current_sandoq)

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' The voucher number is prepared in Label12, with a description chosen by whether the
        ' combo is on index 0. The printing menus later read that label as the document number.
        public_objects.sanad_creator(Label12, "new", IIf(AmalkardComboBox.SelectedIndex = 0, "واریز نقدی", "برداشت نقدی"), "")
        m_2_1_1_1.Tag = ""
        register_date_tb.Focus()
    End Sub

    Private Sub edit_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_1_1_2.Click
        ' With no rows loaded there is nothing to bind an edit to, so the form stays in browse
        ' mode.
        If Cyvoro.givtake.Rows.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای اصلاح وجود ندارد")
            Exit Sub
        End If
        public_objects.major.butt_show_hide(m_2_1_1_3, True, m_2_1_1_2, True, m_2_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", BindingNavigator2, DataGridView1)
        public_objects.major.editbutt(GivtakeBindingSource, Cyvoro.givtake)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
        ' Marks edit mode. calc and save_butt_Click then compute balances by difference instead of
        ' from the stored base.
        m_2_1_1_1.Tag = "edit"

        ' Captures the amounts before the user changes them. For example, if the row was a deposit
        ' of 200, original_variz_cash is 200 and original_bardasht_cash is 0.
        original_bardasht_cash = public_objects.major.dt_compute_to_double(BardashtTextBox.Value)
        original_variz_cash = public_objects.major.dt_compute_to_double(VarizTextBox.Value)

        '1394/08/04
        Dim at_number As Double = Val(variz_bardasht_desk.account_num_tb.Text)
        ' Refreshes the stored balance. In edit mode calc itself queries mandeh_balance again
        ' rather than using this stored value.
        Dim mablagh_mojoodi As Double = Customer_listTableAdapter.mandeh_balance(at_number)
        public_objects.major.temp_integer2_write(mablagh_mojoodi.ToString, public_objects.soft_title)
        register_date_tb.Focus()
    End Sub

    Private Sub cancel_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_butt.Click
        public_objects.major.butt_show_hide(m_2_1_1_3, True, m_2_1_1_2, True, m_2_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", BindingNavigator2, DataGridView1)
        ' Returns to browse mode and clears the mode tag, so a later calc goes back to the base
        ' plus deposit minus withdrawal formula.
        public_objects.major.cancelbutt(GivtakeBindingSource, Cyvoro.givtake)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
        GroupBox1.Enabled = False
        m_2_1_1_1.Tag = ""

    End Sub

    ''' <summary>
    ''' Collects every failed rule into validation_result's list and returns False if any failed.
    ''' The caller shows that list as a dialog. A pending delete skips all checks.
    ''' </summary>
    Function validator() As Boolean
        Dim result As Boolean = True
        If m_2_1_1_1.Tag = "del" Then Return True
        validation_result.ListBox1.Items.Clear()
        ' An empty combo text is reported, but the Select below still runs on the index, so the
        ' amount checks are also applied.
        If AmalkardComboBox.Text = "" Then
            validation_result.ListBox1.Items.Add("عملکرد انتخاب نشده است")
            result = False
        End If
        Select Case AmalkardComboBox.SelectedIndex
            Case 0
                ' A DBNull amount is not reported here. Only an amount that is present and zero or
                ' negative fails.
                If Not IsDBNull(VarizTextBox.Value) AndAlso Val(VarizTextBox.Value) <= 0 Then
                    validation_result.ListBox1.Items.Add("مبلغ واریز شده باید بیشتر از صفر باشد")
                    result = False
                End If
            Case 1
                If Not IsDBNull(BardashtTextBox.Value) AndAlso Val(BardashtTextBox.Value) <= 0 Then
                    validation_result.ListBox1.Items.Add("مبلغ برداشت شده باید بیشتر از صفر باشد")
                    result = False
                End If

                'mojody sanji--------------------------------------------------
                If Not IsDBNull(BardashtTextBox.Value) AndAlso public_objects.alm_barresi_mojoodi_enable(Name) = True Then
                    Dim mojody As Double = public_objects.mojodi_felli_save_button(Val(public_objects.major.sandoq_num_read(current_sandoq)), Name)
                    Dim orginal_mablaq As Double = 0
                    orginal_mablaq = public_objects.orginal_mablaq(Cyvoro.givtake.TableName, "pardakht_sum", Val(NumLabel1.Text))
                    If mojody + orginal_mablaq - Val(BardashtTextBox.Value) >= 0 Then
                    Else
                        validation_result.ListBox1.Items.Add("مبلغ برداشت شده از موجودی صندوق بیشتر می باشد.موجودی فعلی صندوق = " & public_objects.major.format_number(mojody.ToString) & "ریال")
                        result = False
                    End If
                End If
                'mojody sanji--------------------------------------------------
        End Select

        ' The projected balance must not fall below the account's minimum balance. Any exception
        ' here, such as a failed lookup, is swallowed and leaves result as it was.
        Try
            If Not IsDBNull(mojoodi_money.Value) AndAlso Val(mojoodi_money.Value) < public_objects.min_acc_balance(Val(variz_bardasht_desk.account_num_tb.Text)) Then
                validation_result.ListBox1.Items.Add(" کاربر گرامی:میزان برداشت نبایداز موجودی حساب یا مسدودی حساب بیشتر باشد")

                result = False
            End If
        Catch ex As Exception

        End Try

        Return result
    End Function

    ''' <summary>
    ''' Validates and then persists the pending givtake change. The steps run in this order: checks,
    ''' account status check, cash box refresh, write, then a return to browse mode that happens
    ''' whether or not the write succeeded.
    ''' </summary>
    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click
        Try
            ' A delete jumps past validation and the edit balance checks, but it still has to pass
            ' the open account check after byepass.
            If m_2_1_1_1.Tag = "del" Then GoTo byepass
            If Not validator() Then
                validation_result.ShowDialog()
                Exit Sub
            End If
            ' The registration date must pass date_tester before anything is written.
            If public_objects.major.date_tester(register_date_tb.Text, "") = False Then
                validation_result.ListBox1.Items.Add("تاریخ ثبت وارد نشده است")
                Exit Sub
            End If
            ' In edit mode the new balance is rebuilt from the live balance, which still contains
            ' the original amount. The combo text is compared with literal values here, not with
            ' the index.
            If m_2_1_1_1.Tag = "edit" Then
                Dim mablagh_mojoodi As Double
                Dim at_number As Integer = Val(variz_bardasht_desk.account_num_tb.Text)
                mablagh_mojoodi = Customer_listTableAdapter.mandeh_balance(at_number)
                Dim mojoodi_jadid As Double
                If AmalkardComboBox.Text = "واریز" Then
                    ' The deposit change is taken off the live balance. With a balance of 1000, an
                    ' original deposit of 200 and a new deposit of 150, the result is 1000 - (200
                    ' - 150) = 950, and it is refused if it is below min_acc_balance.
                    mojoodi_jadid = (mablagh_mojoodi - (original_variz_cash - public_objects.major.dt_compute_to_double(VarizTextBox.Value)))
                    If mojoodi_jadid < public_objects.min_acc_balance(at_number) Then
                        MsgBox("واریز این مبلغ باعث می شود موجودی حساب منفی شود که اجازه این کار را ندارید", MsgBoxStyle.Information, "")
                        Exit Sub
                    End If
                End If

                If AmalkardComboBox.Text = "برداشت" Then
                    ' An original withdrawal of 0 means the row was a deposit now being turned
                    ' into a withdrawal, so both the old deposit and the new withdrawal come off.
                    ' With a balance of 1000, a deposit of 200 and a withdrawal of 50 this gives
                    ' 750. Otherwise only the difference is applied: 1000 + (300 - 100) = 1200.
                    If original_bardasht_cash = 0 Then
                        mojoodi_jadid = (mablagh_mojoodi - (original_variz_cash + public_objects.major.dt_compute_to_double(BardashtTextBox.Value)))
                    Else
                        mojoodi_jadid = (mablagh_mojoodi + (original_bardasht_cash - public_objects.major.dt_compute_to_double(BardashtTextBox.Value)))
                    End If

                    If mojoodi_jadid < public_objects.min_acc_balance(at_number) Then
                        MsgBox("برداشت این مبلغ باعث می شود موجودی حساب منفی شود که اجازه این کار را ندارید", MsgBoxStyle.Information, "")
                        Exit Sub
                    End If
                End If
            End If

byepass:
            Dim account_num As Integer = Val(Account_numTextBox.Text)
            ' Saving, deleting included, is refused unless the desk form's status text equals that
            ' literal.
            If variz_bardasht_desk.St_accountTextBox.Text <> "حساب باز" Then
                MessageBox.Show("قادر به ذخیره اطلاعات نیستم این حساب بسته میباشد", "بروز خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
            Exit Sub
        End Try
        Try
            ' The cash box controls are refreshed again before the write. A failure is only
            ' reported.
            public_objects.major.sandoq_info(sandoq_name, sandoq_code, current_sandoq)

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(1)
        Try
            ' Rows are written only while AllowNew is True. AllowNew is set back to False below
            ' after every attempt.
            If GivtakeBindingSource.AllowNew = True Then
                GivtakeBindingSource.EndEdit()

                ' The log is written before Update because Update accepts each row it saves, and
                ' after that GetChanges and the row states would no longer show what changed.
                If Cyvoro.givtake.GetChanges IsNot Nothing Then

                    public_objects.major.log_writer(Cyvoro.givtake, "num", "شماره سند", "", Me.Text)
                    GivtakeTableAdapter.Update(Cyvoro.givtake)

                    Cyvoro.givtake.AcceptChanges()
                    ' After a successful write the voucher is finalised as "save" with the same
                    ' index based description used when the entry began.
                    public_objects.sanad_creator(Label12, "save", IIf(AmalkardComboBox.SelectedIndex = 0, "واریز نقدی", "برداشت نقدی"), "")

                    save_dialoge.ShowDialog()
                Else
                    Cyvoro.info.RejectChanges()
                    MessageBox.Show("تغییراتی در اطلاعات داده نشده است که بخواهم آنها را ذخیره کنم", "بروز خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        Catch ex As Exception

            public_objects.major.msg(ex.ToString)
            ' On failure the pending givtake edits are discarded, so the grid shows the stored
            ' data again.
            Cyvoro.givtake.RejectChanges()

        End Try
        ' Runs whatever the outcome above: the form goes back to browse mode, the progress display
        ' is closed and the mode tag is cleared.
        public_objects.major.butt_show_hide(m_2_1_1_3, True, m_2_1_1_2, True, m_2_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", BindingNavigator2, DataGridView1)
        GivtakeBindingSource.AllowNew = False
        public_objects.major.show_hide_progress(2)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
        GroupBox1.Enabled = False
        m_2_1_1_1.Tag = ""

    End Sub

    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The grid layout is saved under the form name. Any failure is ignored so that closing
            ' is never blocked.
            public_objects.major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try

        Try

            ' A modal instance lets the close go ahead. A modeless one is disposed here.
            If Modal Then e.Cancel = False Else Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'loading setting user
            public_objects.major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.givtake, True, GivtakeBindingSource)
            DataGridView1.Columns("daryaft_sum").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("pardakht_sum").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try

        Try

            ' Only rows of the account shown on variz_bardasht_desk are loaded. AllowNew starts as
            ' False, so nothing can be written until the form enters new mode.
            GivtakeTableAdapter.FillBy_account(Cyvoro.givtake, Val(variz_bardasht_desk.account_num_tb.Text))
            GivtakeBindingSource.AllowNew = False
            Account_numTextBox.Text = variz_bardasht_desk.account_num_tb.Text
            st_acc.Text = variz_bardasht_desk.St_accountTextBox.Text
            L_nameTextBox.Text = public_objects.major.temp_string_read(public_objects.soft_title)

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

        ' Makes these C1 inputs raise ValueChanged on every change, so calc and the balance limit
        ' check react while the user types.
        BardashtTextBox.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        VarizTextBox.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        mojoodi_money.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        SerialTextBox.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        menu_status1(m_2_1_1_1, m_2_1_1_2, m_2_1_1_3)
        ver_sub()

        ' Restoring the saved checkbox state raises CheckBox1_CheckedChanged, which saves the
        ' state again and sets pic_Panel3's visibility.
        CheckBox1.Checked = public_objects.major.form_stt_reader(Me.Name, CheckBox1.Name, "true", "forms_stt.mdf")
        GivtakeBindingSource.Sort = "num ASC"
    End Sub

    Sub ver_sub()
        versioning_toolstrip_dropdownbutton(print_button)
    End Sub

    ''' <summary>
    ''' Shows only the deposit box. Both amounts are zeroed so that switching type never carries a
    ''' stale amount into calc.
    ''' </summary>
    Sub variz_butt()
        VarizTextBox.Enabled = True
        VarizTextBox.Show()
        VarizLabel.Show()
        BardashtTextBox.Hide()
        BardashtLabel.Hide()
        BardashtTextBox.Enabled = False
        VarizTextBox.Value = 0
        BardashtTextBox.Value = 0
    End Sub
    Sub bardasht_butt()
        VarizTextBox.Enabled = False
        VarizTextBox.Hide()
        VarizLabel.Hide()
        BardashtTextBox.Show()
        BardashtLabel.Show()
        BardashtTextBox.Enabled = True
        VarizTextBox.Value = 0
        BardashtTextBox.Value = 0
    End Sub

    ''' <summary>
    ''' Index -1 and index 0 both use the deposit layout. Index 2 also uses it, and in entry mode it
    ''' copies the combo text into TextBox1, which the receipts print as their description. calc
    ''' then runs on the zeroed amounts.
    ''' </summary>
    Private Sub AmalkardComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmalkardComboBox.SelectedIndexChanged
        Select Case AmalkardComboBox.SelectedIndex
            Case -1
                variz_butt()
            Case 0
                variz_butt()
            Case 1
                bardasht_butt()
            Case 2
                If save_butt.Enabled = True Then
                    TextBox1.Text = AmalkardComboBox.Text
                End If
                variz_butt()
        End Select
        calc()
    End Sub

    Private Sub لیستکلاعضاءToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستکلاعضاءToolStripMenuItem.Click
        Dim datefrom, dateto, nam_karbar As String
        Dim datefrom_label As New Label
        Dim dateto_label As New Label
        Dim givtake_Adapter As New zaltatra.cyvoroTableAdapters.givtakeTableAdapter
        Dim cyvoro_ds As New cyvoro
        ' The label controls are taken from dc before it is shown, so their text can be read after
        ' OK.
        datefrom_label = dc.Controls("date_from")
        dateto_label = dc.Controls("date_to")
        dc.ShowDialog()
        If dc.DialogResult = System.Windows.Forms.DialogResult.OK Then
            datefrom = datefrom_label.Text
            dateto = dateto_label.Text


            major.show_hide_progress(1)
            Try
                ' The rows are loaded into a separate dataset and adapter, so the form's own table
                ' and its pending edits are untouched.
                givtake_Adapter.FillBy_date(cyvoro_ds.givtake, Val(variz_bardasht_desk.account_num_tb.Text), datefrom, dateto)
                public_objects.major.dt_datatable_merger(cyvoro_ds.givtake, "num ASC", "")

                If cyvoro_ds.givtake.Rows.Count = 0 Then
                    public_objects.major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری واریز و برداشت نقدی ثبت نشده است", MsgBoxStyle.Information, "")
                    Exit Sub
                End If
                Dim print_select_form As New olampus_ns.print_select
                datefrom = "از تاریخ: " & datefrom
                dateto = "تا تاریخ: " & dateto
                nam_karbar = "نام کاربر: " & public_objects.major.current_user_read("olampus")
                ' print_select receives its whole job in Tag as an '@' separated string: table
                ' name, filter, connection string, title, permission flag, date range, user name
                ' and sort.
                print_select_form.Tag = cyvoro_ds.givtake.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@لیست واریز و برداشت های نقد مشتری @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & datefrom & "@" & dateto & "@" & nam_karbar & "@" & "True" & "@" & "ASC,num"
                major.grid_print_data_to_xml(cyvoro_ds, cyvoro_ds.givtake.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
                major.show_hide_progress(2)
                print_select_form.ShowDialog()
            Catch ex As Exception
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try
            ' The progress display is hidden again on every path that reaches here, including
            ' after an error that was already reported.
            major.show_hide_progress(2)
        End If
    End Sub

    Private Sub delete_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_1_1_1.Click
        If Cyvoro.givtake.Rows.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای حذف وجود ندارد")
            Exit Sub
        End If
        If (MsgBox("کاربر گرامی:مطمئن هستید می خواهید ردیف انتخابی را حذف کنید؟", MsgBoxStyle.OkCancel, "هشدار حذف") = MsgBoxResult.Ok) Then
            ' The document number of the row is kept in the form's Tag before deletebutt acts on
            ' the current row and the m_2_1_1_1 button.
            Me.Tag = NumLabel1.Text
            public_objects.major.butt_show_hide(m_2_1_1_3, True, m_2_1_1_2, True, m_2_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", BindingNavigator2, DataGridView1)
            public_objects.major.deletebutt(GivtakeBindingSource, Cyvoro.givtake, m_2_1_1_1)
            GroupBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Works only while AllowNew is True. If the projected balance falls below the minimum, the
    ''' withdrawal is reset to 0 and calc runs again. For example, a balance of 1000, a minimum of
    ''' 100 and a withdrawal of 950 give 50, so the withdrawal goes back to 0.
    ''' </summary>
    Private Sub mojoodi_money_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mojoodi_money.ValueChanged

        Try
            If GivtakeBindingSource.AllowNew = True Then
                If Not IsDBNull(mojoodi_money.Value) AndAlso Val(mojoodi_money.Value) < (public_objects.min_acc_balance(Val(variz_bardasht_desk.account_num_tb.Text))) Then
                    BardashtTextBox.Value = 0
                    MsgBox(" کاربر گرامی:میزان برداشت نبایداز موجودی حساب یا مسدودی حساب بیشتر باشد", MsgBoxStyle.Information, "")
                    calc()
                End If
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Each function key calls the same handler as its button, but only when that button is
        ' enabled, so the keyboard follows the same mode rules as the toolbar.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F2
                If m_2_1_1_3.Enabled = True Then
                    new_butt_Click(sender, e)
                End If
            Case Keys.F3
                If m_2_1_1_2.Enabled = True Then
                    edit_butt_Click(sender, e)
                End If
            Case Keys.F4
                If m_2_1_1_1.Enabled = True Then
                    delete_butt_Click(sender, e)
                End If
            Case Keys.F5
                If save_butt.Enabled = True Then
                    save_butt_Click(sender, e)
                End If
            Case Keys.F6
                If cancel_butt.Enabled = True Then
                    cancel_butt_Click(sender, e)
                End If
            Case Keys.F7
                print_button.ShowDropDown()
            Case Keys.F11 '28/12/94
                f11ToolStripButton2_Click(sender, e)
            Case Keys.F12 '28/12/94
                f12ToolStripButton3_Click(sender, e)
        End Select
        ' Runs for every key, whether or not a shortcut matched, and is given GroupBox1, the
        ' active control and two colours.
        public_objects.major.foco(e, GroupBox1, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub f11ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            ' Shows only this account's rows with today's registration date. F12 reloads all of
            ' the account's rows.
            GivtakeTableAdapter.FillBy_reg_date_acc_num(Cyvoro.givtake, public_objects.major.current_date_read(public_objects.soft_title), Val(variz_bardasht_desk.account_num_tb.Text))
        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try
    End Sub

    Private Sub f12ToolStripButton3_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            GivtakeTableAdapter.FillBy_account(Cyvoro.givtake, Val(variz_bardasht_desk.account_num_tb.Text))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Both nullable sums are never assigned, so GetValueOrDefault adds 0. The effect is that a
    ''' DBNull amount becomes 0 and any other amount is stored again as its Val number.
    ''' </summary>
    Sub give_take_mandeh()

        Try
            Dim givtake_sum, givtake_sum2 As Long?
            If IsDBNull(VarizTextBox.Value) Then
                VarizTextBox.Value = givtake_sum.GetValueOrDefault
            Else
                VarizTextBox.Value = givtake_sum.GetValueOrDefault + Val(VarizTextBox.Value)
            End If


            If IsDBNull(BardashtTextBox.Value) Then
                BardashtTextBox.Value = givtake_sum2.GetValueOrDefault
            Else
                BardashtTextBox.Value = givtake_sum2.GetValueOrDefault + Val(BardashtTextBox.Value)
            End If

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes mojoodi_money. In edit mode it uses the same difference formulas as
    ''' save_butt_Click. Otherwise it uses the stored base plus the deposit minus the withdrawal:
    ''' 1000 + 200 - 0 = 1200. DBNull amounts become 0 first so that the arithmetic always has
    ''' numbers.
    ''' </summary>
    Sub calc()
        Try

            Dim mablagh_mojoodi As Long = Val(public_objects.major.temp_integer2_read(public_objects.soft_title).ToString)
            If IsDBNull(VarizTextBox.Value) Then
                VarizTextBox.Value = 0

            End If


            If IsDBNull(BardashtTextBox.Value) Then
                BardashtTextBox.Value = 0
            End If

            ' In edit mode the balance is queried fresh, because it already contains the row's
            ' original amount, which the difference formulas then take back out.
            If m_2_1_1_1.Tag = "edit" Then
                Dim mojoodi_jadid As Double

                Dim at_number As Integer = Val(variz_bardasht_desk.account_num_tb.Text)
                Dim mablagh_mojoodi2 As Double = Customer_listTableAdapter.mandeh_balance(at_number)


                If AmalkardComboBox.Text = "واریز" Then
                    mojoodi_jadid = (mablagh_mojoodi2 - (original_variz_cash - public_objects.major.dt_compute_to_double(VarizTextBox.Value)))
                End If
                If AmalkardComboBox.Text = "برداشت" Then
                    If original_bardasht_cash = 0 Then
                        mojoodi_jadid = (mablagh_mojoodi2 - (original_variz_cash + public_objects.major.dt_compute_to_double(BardashtTextBox.Value)))
                    Else
                        mojoodi_jadid = (mablagh_mojoodi2 + (original_bardasht_cash - public_objects.major.dt_compute_to_double(BardashtTextBox.Value)))
                    End If


                End If
                mojoodi_money.Value = mojoodi_jadid
            Else
                mojoodi_money.Value = mablagh_mojoodi + VarizTextBox.Value - BardashtTextBox.Value
            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub VarizTextBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VarizTextBox.ValueChanged, BardashtTextBox.ValueChanged

        ' Runs only in entry mode, when save is enabled, so moving between rows while browsing
        ' does not overwrite mojoodi_money.
        If save_butt.Enabled = True Then
            calc()
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        register_date_tb.Text = public_objects.major.current_date_read(public_objects.soft_title)
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            public_objects.major.form_stt_saver(Me.Name, CheckBox1.Name, CheckBox1.Checked.ToString, "forms_stt.mdf")
            pic_Panel3.Visible = CheckBox1.Checked
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub چاپرسیدواریزوبرداشتToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles چاپرسیدواریزوبرداشتToolStripMenuItem.Click
        Select Case AmalkardComboBox.SelectedIndex
            Case -1
                ' Index -1 and index 0 print the same deposit voucher. For a withdrawal the cash
                ' box string and the customer account string swap places. The same amount is
                ' passed twice, and Label12 supplies the document number.
                public_objects.sanad_acc(Val(Label12.Text), register_date_tb.Text, TextBox1.Text, "101" & sandoq_code.Text & " - صندوق " & sandoq_name.Text, "100" & Account_numTextBox.Text & " - مشتریان - " & L_nameTextBoxasli.Text, "دریافت  نقدی از " & L_nameTextBoxasli.Text, "واریز به حساب", (public_objects.major.dt_compute_to_double(VarizTextBox.Value)), (public_objects.major.dt_compute_to_double(VarizTextBox.Value)), True, False)

            Case 0
                public_objects.sanad_acc(Val(Label12.Text), register_date_tb.Text, TextBox1.Text, "101" & sandoq_code.Text & " - صندوق " & sandoq_name.Text, "100" & Account_numTextBox.Text & " - مشتریان - " & L_nameTextBoxasli.Text, "دریافت  نقدی از " & L_nameTextBoxasli.Text, "واریز به حساب", (public_objects.major.dt_compute_to_double(VarizTextBox.Value)), (public_objects.major.dt_compute_to_double(VarizTextBox.Value)), True, False)

            Case 1
                public_objects.sanad_acc(Val(Label12.Text), register_date_tb.Text, TextBox1.Text, "100" & Account_numTextBox.Text & " - مشتریان - " & L_nameTextBoxasli.Text, "101" & sandoq_code.Text & " - صندوق " & sandoq_name.Text, "پرداخت نقدی به " & L_nameTextBoxasli.Text, "برداشت از حساب", (public_objects.major.dt_compute_to_double(BardashtTextBox.Value)), (public_objects.major.dt_compute_to_double(BardashtTextBox.Value)), True, False)
        End Select
    End Sub

    Private Sub چاپرسیدToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles چاپرسیدToolStripMenuItem.Click
        Select Case AmalkardComboBox.SelectedIndex
            Case -1
                ' Index -1 is treated as a deposit, and TextBox1 supplies the description after
                ' the customer name.
                public_objects.resid_rep(Val(Label12.Text), register_date_tb.Text, "دریافت نقدی از مشتری", "دریافت نقدی از : " & L_nameTextBoxasli.Text & " - بابت : " & TextBox1.Text, public_objects.major.dt_compute_to_double(VarizTextBox.Value))
            Case 0
                public_objects.resid_rep(Val(Label12.Text), register_date_tb.Text, "دریافت نقدی از مشتری", "دریافت نقدی از : " & L_nameTextBoxasli.Text & " - بابت : " & TextBox1.Text, public_objects.major.dt_compute_to_double(VarizTextBox.Value))
            Case 1
                public_objects.resid_rep(Val(Label12.Text), register_date_tb.Text, "پرداخت نقدی به مشتری", "پرداخت نقدی به : " & L_nameTextBoxasli.Text & " - بابت : " & TextBox1.Text, public_objects.major.dt_compute_to_double(BardashtTextBox.Value))

        End Select
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click 'عکس فرد
        Try
            ' Loads one attachment image for this account into PictureBox1. Button7 and Button1
            ' load other attachments with different tag strings into the same box.
            PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", Account_numTextBox.Text, "عکس متقا")
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click 'نمونه امضا
        Try
            Me.PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", Account_numTextBox.Text, "نمون")
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click 'مهر
        Try
            Me.PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", Account_numTextBox.Text, "مهر")
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p1p_3_1_vb_naqd.wmv"))
    End Sub
End Class
