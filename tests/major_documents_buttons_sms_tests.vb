' public_objects: accounting documents and fund sums, the button states, the SMS list and the edition.
Public Class major_documents_buttons_sms_tests

    <Fact>
    Public Sub an_account_balance_counts_deposits_withdrawals_loans_and_cheques_and_only_zero_lets_it_close()
        ' Each row uses a number from 990001 up and ties to account 990001. The DELETEs in Finally
        ' key on exactly those values, so a failed assertion still leaves nothing behind for the
        ' next run.
        Try
            ' Account 990001 gets one row in each table the balance reads: a deposit and a
            ' withdrawal in givtake, an incoming cheque of factor_type variz, one of the fund's
            ' own issued cheques, and a loan amount in varizi_vam_mablaq.
            ui.run_sql("INSERT INTO info (num, f_name) VALUES (990001, 'test')",
                       "INSERT INTO givtake (num, account_num, [date], daryaft_sum, pardakht_sum) VALUES (990001, 990001, '1403/01/05', 500000, 0)",
                       "INSERT INTO givtake (num, account_num, [date], daryaft_sum, pardakht_sum) VALUES (990002, 990001, '1403/01/06', 0, 120000)",
                       "INSERT INTO new_check (num, factor_type, pardakht_code, mablaq) VALUES (990001, 'variz', 990001, 200000)",
                       "INSERT INTO out_cheque_khodeman (num, factor_code, status_code, cheq_mablaq) VALUES (990001, 990001, 1, 80000)",
                       "INSERT INTO vam (num, customer_account_num, varizi_vam_mablaq) VALUES (990001, 990001, 1000000)")
            ' 500,000 − 120,000 + 200,000 − 80,000 + 1,000,000 = 1,500,000. Deposits, the variz
            ' cheque and the loan add to the balance, while withdrawals and the issued cheque
            ' subtract from it.
            Assert.Equal(1500000.0, public_objects.acc_customer_balance(990001))
            Dim why As String = ""
            ' With a non-zero balance, calc_customer_balance returns False and puts the formatted
            ' amount into the ByRef why, so a caller can show which balance blocked the close.
            Assert.False(public_objects.calc_customer_balance(990001, why))
            Assert.Contains("1,500,000", why)
            ' A further withdrawal of exactly 1,500,000 brings the balance to zero, the state in
            ' which calc_customer_balance returns True.
            ui.run_sql("INSERT INTO givtake (num, account_num, [date], daryaft_sum, pardakht_sum) VALUES (990003, 990001, '1403/01/07', 0, 1500000)")
            Assert.True(public_objects.calc_customer_balance(990001, why))
        Finally
            ui.run_sql("DELETE FROM info WHERE num=990001", "DELETE FROM givtake WHERE account_num=990001", "DELETE FROM new_check WHERE pardakht_code=990001",
                       "DELETE FROM out_cheque_khodeman WHERE factor_code=990001", "DELETE FROM vam WHERE num=990001")
        End Try
    End Sub

    <Fact>
    Public Sub a_deposit_and_a_withdrawal_stand_on_their_sides_in_the_trial_balance_and_the_cash_box()
        Try
            ' The cash box opens with 1,000,000 on 1399/07/01, the first day of the range passed
            ' to traz_calc. Both movements fall inside that range and carry sandoq_num 990001.
            ui.run_sql("INSERT INTO sandoq (num, sandoq_name, first_cash, first_mojoodi_date) VALUES (990001, 'test', 1000000, '1399/07/01')",
                       "INSERT INTO givtake (num, account_num, [date], daryaft_sum, pardakht_sum, sandoq_num) VALUES (990011, 990011, '1399/07/05', 500000, 0, 990001)",
                       "INSERT INTO givtake (num, account_num, [date], daryaft_sum, pardakht_sum, sandoq_num) VALUES (990012, 990011, '1399/07/06', 0, 120000, 990001)")
            Dim dt As New DataTable("traznameh_dt")
            For Each c As String In {"num", "radif", "share_hesab", "bed", "bes", "tashkhis"}
                ' bed and bes are typed Double so they compare with the expected 1000000.0 and
                ' 0.0; the other columns stay Object and hold whatever traz_init and traz_calc
                ' write.
                dt.Columns.Add(c, If(c = "bed" OrElse c = "bes", GetType(Double), GetType(Object)))
            Next
            ' traz_init prepares the empty table before traz_calc fills it, and both get the same
            ' "taraz" mode.
            public_objects.traz_init(dt, "taraz")
            public_objects.traz_calc(dt, "1399/07/01", "1399/07/31", 990001, False, "taraz")
            ' Returns the first row whose share_hesab equals the title. A title that no row
            ' carries makes the (0) index throw, which fails the test.
            Dim row = Function(title As String) dt.Select("share_hesab='" & title & "'")(0)
            ' The opening cash stands on the debit side (bed) with tashkhis بد. The customers'
            ' deposit goes to credit (bes, بس) and the withdrawal back to debit.
            Assert.Equal({1000000.0, 0.0, "بد"}, {row("موجودی اول دوره صندوق")("bed"), row("موجودی اول دوره صندوق")("bes"), row("موجودی اول دوره صندوق")("tashkhis")})
            Assert.Equal({0.0, 500000.0, "بس"}, {row("واریز نقدی مشتریان")("bed"), row("واریز نقدی مشتریان")("bes"), row("واریز نقدی مشتریان")("tashkhis")})
            Assert.Equal({120000.0, 0.0, "بد"}, {row("برداشت نقدی مشتریان")("bed"), row("برداشت نقدی مشتریان")("bes"), row("برداشت نقدی مشتریان")("tashkhis")})
            ' 1,000,000 + 500,000 − 120,000 = 1,380,000 is the current cash of box 990001 after
            ' both movements.
            Assert.Equal(1380000.0, public_objects.mojodi_felli_save_button(990001, "variz_bardasht"))
        Finally
            ui.run_sql("DELETE FROM sandoq WHERE num=990001", "DELETE FROM givtake WHERE account_num=990011")
        End Try
    End Sub

    <Fact>
    Public Sub an_instalment_is_late_from_its_due_date_and_its_fee_is_the_loan_types_daily_rate()
        Try
            ' Monthly instalments from 1403/01/10; two paid, so the third falls due 1403/03/10.
            ui.run_sql("INSERT INTO vam_type (num, vam_name, dirkard_mablaq) VALUES (990001, 'test', 5000)",
                       "INSERT INTO vam (num, customer_account_num, first_saresid, sarresid_inteval_days, aqsat_tedad, vam_type_code) VALUES (990002, 990001, '1403/01/10', 30, 10, 990001)",
                       "INSERT INTO aqsat (num, vam_number, serial) VALUES (990001, 990002, 1)",
                       "INSERT INTO aqsat (num, vam_number, serial) VALUES (990002, 990002, 2)")
            ' Two intervals of 30 days take 1403/01/10 to 1403/03/10, the same day two months on;
            ' one interval of 10 days gives 1403/01/20.
            Assert.Equal("1403/03/10", public_objects.next_qest_cal("1403/01/10", 30, 2))
            Assert.Equal("1403/01/20", public_objects.next_qest_cal("1403/01/10", 10, 1))
            Dim last As String = ""
            ' Serials 1 and 2 are paid, so the third instalment falls due on 1403/03/10. On that
            ' date the delay is 0 and last gets the text containing موعد.
            Assert.Equal(0, public_objects.aqsat_takhir_days_at(990002, "1403/03/10", last))
            Assert.Contains("موعد", last)
            ' 1403/03/22 − 1403/03/10 = 12 days late, and last switches to the text containing
            ' وقت.
            Dim days As Integer = public_objects.aqsat_takhir_days_at(990002, "1403/03/22", last)
            Assert.Equal(12, days)
            Assert.Contains("وقت", last)
            ' sandoq_dirkard_read follows the loan's vam_type_code to dirkard_mablaq, 5,000 per
            ' day, so the fee is 12 × 5,000 = 60,000.
            Assert.Equal(60000.0, days * public_objects.sandoq_dirkard_read(990002))
        Finally
            ui.run_sql("DELETE FROM vam_type WHERE num=990001", "DELETE FROM vam WHERE num=990002", "DELETE FROM aqsat WHERE vam_number=990002")
        End Try
    End Sub

    <Fact>
    Public Sub commission_is_counted_when_the_loan_is_paid_if_taken_at_once_and_with_each_instalment_if_spread()
        Try
            ' At once: 300,000 on a loan of 1403/02/01. Spread: a loan of 9,000,000 with 1,000,000 commission, so
            ' each 500,000 instalment carries 50,000 of it.
            ui.run_sql("INSERT INTO vam (num, datee, vam_mablaq, karmozd_amount, karmozd_take_type_code, sandoq_num) VALUES (990003, '1403/02/01', 6000000, 300000, 1, 7)",
                       "INSERT INTO vam (num, datee, vam_mablaq, karmozd_amount, karmozd_take_type_code, sandoq_num) VALUES (990004, '1403/02/01', 9000000, 1000000, 0, 7)",
                       "INSERT INTO aqsat (num, vam_number, daryaft_date, qest_amount, sandoq_num) VALUES (990003, 990004, '1403/03/01', 500000, 7)",
                       "INSERT INTO aqsat (num, vam_number, daryaft_date, qest_amount, sandoq_num) VALUES (990004, 990004, '1403/04/01', 500000, 8)")
            ' Loan 990003 takes its commission at once (karmozd_take_type_code 1), lies in fund 7
            ' and has a date inside the year, so its whole 300,000 counts. The next call asks for
            ' fund 8, which has no such loan, and gets 0.
            Assert.Equal(300000.0, public_objects.calc_karmozd_yekja("1403/01/01", "1403/12/29", 7, False))
            Assert.Equal(0.0, public_objects.calc_karmozd_yekja("1403/01/01", "1403/12/29", 8, False))
            ' With 0 and True, the instalments of both fund 7 and fund 8 count: 2 × 50,000 =
            ' 100,000. The final 3 is the decimal precision of the Double comparison.
            Assert.Equal(100000.0, public_objects.calc_karmozd_taqsim_aqsat("1403/01/01", "1403/12/29", 0, True), 3)
            ' Ending the range at 1403/03/31 keeps only the instalment of 1403/03/01, so the
            ' result is 50,000.
            Assert.Equal(50000.0, public_objects.calc_karmozd_taqsim_aqsat("1403/01/01", "1403/03/31", 0, True), 3)
            ' Fund 8 with False keeps only the instalment of 1403/04/01, the one that carries
            ' sandoq_num 8.
            Assert.Equal(50000.0, public_objects.calc_karmozd_taqsim_aqsat("1403/01/01", "1403/12/29", 8, False), 3)
        Finally
            ui.run_sql("DELETE FROM vam WHERE num IN (990003, 990004)", "DELETE FROM aqsat WHERE vam_number=990004")
        End Try
    End Sub

    <Fact>
    Public Sub a_document_gets_the_next_number_and_prints_its_articles_with_swapped_sides()
        Dim lbl As New Label()
        ' In "new" mode, sanad_creator writes the next document number into the label's Text; n is
        ' that number.
        public_objects.sanad_creator(lbl, "new", "واریز نقدی", "")
        Dim n As Integer = CInt(lbl.Text)
        Try
            ' After n is saved, a second "new" gives n + 1, and Finally deletes the sanad_table
            ' row numbered n.
            public_objects.sanad_creator(lbl, "save", "واریز نقدی", "")
            public_objects.sanad_creator(lbl, "new", "واریز نقدی", "")
            Assert.Equal(n + 1, CInt(lbl.Text))
            Dim paper As List(Of String) = Nothing
            ui.answering(Of document_paper)(Sub(p) paper = p.paper_lines(),
                Sub()
                    ' Each sanad_acc call adds two articles, bank and box. This first call's bank
                    ' article is row 1, with 70,000 as debit and 0 as credit.
                    public_objects.sanad_acc(n, "1403/01/05", "", "112 - bank", "101 - box", "from bank", "to box", 70000, 70000, False, False)
                    ' With the last two arguments True, the sides swap. This call's articles are
                    ' rows 3 and 4, and the bank article, row 4, shows its 5,000 as credit.
                    public_objects.sanad_acc(n, "1403/01/05", "", "112 - bank", "101 - box", "from bank", "to box", 5000, 5000, True, True)
                End Sub)
            Assert.Contains("شماره سند: " & n.ToString, paper)
            Assert.Contains("1  |  112 - bank  |  from bank  |  70,000  |  0", paper)
            Assert.Contains("4  |  112 - bank  |  from bank  |  0  |  5,000", paper)
            ' Each total sums both calls: 70,000 + 5,000 = 75,000 on both the debit and the credit
            ' side.
            Assert.Contains("جمع بدهکار: 75,000    جمع بستانکار: 75,000", paper)
        Finally
            ui.run_sql("DELETE FROM sanad_table WHERE num=" & n.ToString)
        End Try
    End Sub

    <Fact>
    Public Sub the_buttons_follow_new_edit_delete_and_cancel_and_the_new_record_gets_number_and_user()
        Dim dt As New DataTable("t")
        dt.Columns.Add("num", GetType(Integer))
        dt.Columns.Add("name", GetType(String))
        dt.Columns.Add("user_name", GetType(String))
        dt.Rows.Add(1001, "a", "u")
        ' AcceptChanges makes row 1001 Unchanged, so the checks after cancel can tell that it was
        ' neither edited nor removed.
        dt.AcceptChanges()
        Dim bs As New BindingSource(dt, "")
        Dim nw As New ToolStripButton(), ed As New ToolStripButton(), del As New Button(), sv As New Button(), cn As New Button()
        Dim panel As New Panel(), grid As New DataGridView(), num As New Label(), user As New Label(), d As New Label(), t As New Label()
        Dim f As New Form()
        ' num and user must sit on a form that is shown so their bindings get a BindingContext and
        ' follow bs.Current; d and t stay unbound.
        f.Controls.AddRange(New Control() {panel, grid, num, user})
        num.DataBindings.Add(New Binding("Text", bs, "num", True))
        user.DataBindings.Add(New Binding("Text", bs, "user_name", True))
        f.Show()
        Try
            ' The panel starts disabled, so a True for it below can only come from butt_show_hide.
            panel.Enabled = False
            ' The flags appear in this order: new, edit, delete, save, cancel, panel, grid.
            Dim state = Function() String.Join(",", New Boolean() {nw.Enabled, ed.Enabled, del.Enabled, sv.Enabled, cn.Enabled, panel.Enabled, grid.Enabled})

            ' MAX(num) is 1001 here, so the row newbutt adds gets number 1002.
            public_objects.major.newbutt(bs, dt, num, dt.Compute("MAX(num)", ""), 1001)
            public_objects.major.butt_show_hide(nw, True, ed, True, del, True, sv, True, cn, True, panel, True, "new_edit", grid, grid)
            public_objects.major.user_info(user, d, t, public_objects.soft_title)
            ' In the new_edit state only save, cancel and the entry panel are on, and the grid is
            ' locked while the new row is open.
            Assert.Equal("False,False,False,True,True,True,False", state())
            Assert.True(bs.AllowNew)
            ' EndEdit commits the pending row, which holds the number from newbutt and the user
            ' name that user_info put into the bound label.
            bs.EndEdit()
            Assert.Equal(1002, dt.Rows(1)("num"))
            Assert.Equal(user.Text, dt.Rows(1)("user_name"))

            public_objects.major.butt_show_hide(nw, True, ed, True, del, True, sv, True, cn, True, panel, True, "save_cancel", grid, grid)
            public_objects.major.cancelbutt(bs, dt)
            public_objects.major.user_info(user, d, t, public_objects.soft_title)
            ' save_cancel turns the state round: new, edit, delete and the grid come on, and save,
            ' cancel and the panel go off. Before that, cancelbutt dropped the pending row and
            ' closed AllowNew.
            Assert.Equal("True,True,True,False,False,False,True", state())
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal(DataRowState.Unchanged, dt.Rows(0).RowState)
            Assert.False(bs.AllowNew)

            ' After an edit of name, cancelbutt rolls the row back to its accepted value "a".
            public_objects.major.editbutt(bs, dt)
            CType(bs.Current, DataRowView)("name") = "b"
            public_objects.major.cancelbutt(bs, dt)
            Assert.Equal("a", dt.Rows(0)("name"))

            ' deletebutt marks the current row Deleted, tags the delete button "del" and leaves
            ' AllowNew True.
            public_objects.major.deletebutt(bs, dt, del)
            Assert.Equal("del", del.Tag)
            Assert.Equal(DataRowState.Deleted, dt.Rows(0).RowState)
            Assert.True(bs.AllowNew)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub edition_features_are_off_and_the_customer_limit_lowest_until_the_check_passes()
        Dim ctl As New Button(), lock As New PictureBox(), menu As New ContextMenuStrip()
        menu.Items.Add("rep")
        ' An empty khjhhjfz is the state in which every edition check below comes out off.
        Assert.Equal("", public_objects.khjhhjfz)
        ' In that state versioning_control disables each control and shows each lock picture, and
        ' versioning_contextmenu disables the menu's items.
        public_objects.versioning_control(New Control() {ctl}, New PictureBox() {lock})
        public_objects.versioning_contextmenu(menu)
        Assert.False(ctl.Enabled)
        Assert.True(lock.Visible)
        Assert.False(menu.Items(0).Enabled)
        Assert.Equal("False", public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString)
        Assert.Equal(public_objects.max_price(1), public_objects.max_price(public_objects.line_calc()))
        Try
            public_objects.khjhhjfz = "12" ' what a passed master.hle leaves
            ' The same calls with khjhhjfz set reverse each result, and the limit from line_calc
            ' rises above max_price(1).
            public_objects.versioning_control(New Control() {ctl}, New PictureBox() {lock})
            Assert.True(ctl.Enabled)
            Assert.False(lock.Visible)
            Assert.Equal("True", public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString)
            Assert.True(public_objects.max_price(public_objects.line_calc()) > public_objects.max_price(1))
        Finally
            ' khjhhjfz is shared public state, so Finally sets it back to empty even when an
            ' assertion fails.
            public_objects.khjhhjfz = ""
        End Try
    End Sub

    <Fact>
    Public Sub the_sms_list_is_written_with_its_schema_and_begins_again()
        ' This adds one entry, for account 1001 with mobile 9121234567, whose message text
        ' contains a CR LF.
        public_objects.major.sms_list_adder(5, "علی", "رضایی", 1001, 98, "9121234567", "سلام" & vbCrLf & "صندوق", "1403/01/05", "تست", "گروه", 2, "Data Source=x")
        ' sms_xml_saver writes the gathered entries to data\sms\sms_list.xml, which ReadXml reads
        ' back as a table named sms_list.
        public_objects.major.sms_xml_saver()
        Dim path As String = public_objects.major.pathh("\data\sms\sms_list.xml")
        Dim t As New DataTable()
        t.ReadXml(path)
        Assert.Equal("sms_list", t.TableName)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("9121234567", t.Rows(0)("mobile"))
        ' acc_num, passed as the number 1001, reads back from the file as the string "1001".
        Assert.Equal("1001", t.Rows(0)("acc_num"))
        ' A second save with no add in between writes zero rows, so the list starts again after
        ' each save.
        public_objects.major.sms_xml_saver()
        t = New DataTable()
        t.ReadXml(path)
        Assert.Equal(0, t.Rows.Count)
    End Sub
    <Fact>
    Public Sub required_fields_from_the_rules_get_a_star_and_an_empty_one_stops_the_save()
        Dim ini As String = public_objects.major.pathh("\data\validator.ini")
        ' Deleting the rules file first leaves only the f_name rule written below.
        If IO.File.Exists(ini) Then IO.File.Delete(ini)
        Dim rules As New olampus_ns.ini_reader.IniReader(ini)
        ' This marks f_name as required for major2_form; l_name gets no rule.
        rules.Write("major2_form", "f_name", "True")
        Dim dt As New DataTable("info")
        dt.Columns.Add("f_name", GetType(String))
        dt.Columns.Add("l_name", GetType(String))
        dt.Rows.Add("", "")
        Dim box As New GroupBox(), f_name As New TextBox With {.Name = "f_name_tb", .Left = 50}, l_name As New TextBox With {.Name = "l_name_tb"}
        box.Controls.AddRange(New Control() {f_name, l_name})
        f_name.DataBindings.Add("Text", dt, "f_name")
        l_name.DataBindings.Add("Text", dt, "l_name")
        Try
            ' alarm_star_adder adds a control named alarm_star_ plus the text box's name, but only
            ' beside the box bound to the required column f_name.
            public_objects.major.alarm_star_adder(box, dt, "major2_form")
            Assert.True(box.Controls.ContainsKey("alarm_star_f_name_tb"))
            Assert.False(box.Controls.ContainsKey("alarm_star_l_name_tb"))
            Dim ok As Boolean = True
            ' With f_name empty, validator returns False.
            ui.answering(Of Form)(Sub(f) Return, Sub() ok = public_objects.major.validator(box, dt, "major2_form"))
            Assert.False(ok)
            ' Once f_name is filled, the same check returns True.
            f_name.Text = "علی"
            Assert.True(public_objects.major.validator(box, dt, "major2_form"))
        Finally
            IO.File.Delete(ini)
        End Try
    End Sub

    <Fact>
    Public Sub the_progress_panel_of_main_shows_with_its_text_and_hides()
        Dim m As New main()
        m.Show()
        Try
            ' Mode 1 shows main's message panel with the given text, and mode 2 hides it again.
            public_objects.major.show_hide_progress(1, "در حال پردازش اطلاعات")
            Assert.True(m.msg_panelPanel3.Visible)
            Assert.Equal("در حال پردازش اطلاعات", m.msg_Label1.Text)
            public_objects.major.show_hide_progress(2)
            Assert.False(m.msg_panelPanel3.Visible)
        Finally
            m.Close()
        End Try
    End Sub
End Class
