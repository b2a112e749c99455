' The teller desk and what it opens: cash deposits and withdrawals, the blocked minimum, cheques, the activity report.
Public Class teller_tests

    ' A fresh database with one open account, 7001, and cash box 1 (10,000,000 in it) chosen as the default; the
    ' edition's features on (what a passed licence check leaves).
    Private Shared Sub one_member()
        restore()
        ' The desk repeats the licence check at random (1 in 10 opens), which the dongle stand-in fails: the tests'
        ' draws never fall on it.
        repeat_check.draws(New repeat_check.lowest_draw())
        ui.run_sql("INSERT INTO info (num, f_name, l_name, st_account) VALUES (7001, 'علی', 'رضایی', 'حساب باز')",
                   "INSERT INTO sandoq (num, sandoq_name, first_cash, first_mojoodi_date) VALUES (1, 'صندوق مرکزی', 10000000, '1399/01/01')")
        ui.cash_box_chosen(1, "صندوق مرکزی")
        public_objects.khjhhjfz = "12"
    End Sub

    Private Shared Sub restore()
        repeat_check.draws(New Random())
        public_objects.khjhhjfz = ""
        ui.cash_box_chosen("", "")
        IO.File.Delete(major.pathh("\data\main_balance_min.mdf"))
        ui.fresh_db("main")
    End Sub

    ' The screen main's operations menu opens under caption.
    Private Shared Function open_from_main(ByVal m As main, ByVal caption As String) As Form
        m.Show()
        ui.click_item(m.operations_menu, caption)
        Return m.MdiChildren.First(Function(f) f.Text = caption)
    End Function

    ' Account acc found on a desk-like screen as a user does: search by number, Enter (which loads its whole history).
    Private Shared Sub find_account(ByVal f As Form, ByVal column As ComboBox, ByVal column_name As ComboBox, ByVal box As TextBox, ByVal acc As Integer)
        column.SelectedIndex = column_name.Items.IndexOf("num")
        box.Text = acc.ToString
        f.GetType().GetMethod("TextBox1_KeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {box, New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Function desk_on(ByVal m As main, ByVal acc As Integer) As variz_bardasht_desk
        Dim desk As variz_bardasht_desk = open_from_main(m, "میز واریز و برداشت")
        find_account(desk, desk.ComboBox1, desk.ComboBox2, desk.TextBox1, acc)
        Return desk
    End Function

    ' On the desk, a new cash entry of amount today (kind 0 deposit, 1 withdrawal), saved: what its checks said.
    Private Shared Function cash(ByVal desk As variz_bardasht_desk, ByVal kind As Integer, ByVal amount As Double) As List(Of String)
        Dim refused As New List(Of String)
        ui.answering(Of variz_bardasht)(Sub(f)
                                            f.m_2_1_1_3.PerformClick()
                                            f.AmalkardComboBox.SelectedIndex = kind
                                            If kind = 0 Then f.VarizTextBox.Value = amount Else f.BardashtTextBox.Value = amount
                                            ui.answering(Of validation_result)(Sub(v) refused.AddRange(v.ListBox1.Items.Cast(Of Object)().Select(Function(o) o.ToString)),
                                                Sub() ui.answering(Of save_dialoge)(Sub(s) Return, Sub() f.save_butt.PerformClick()))
                                            If refused.Count > 0 Then f.cancel_butt.PerformClick()
                                        End Sub, Sub() desk.m_2_1_1.PerformClick())
        Return refused
    End Function

    ' On the desk, the account's blocked minimum set to amount and saved.
    Private Shared Sub blocked_minimum(ByVal desk As variz_bardasht_desk, ByVal amount As Double)
        ui.answering(Of min_balance)(Sub(f)
                                         f.vam_mablaq.Value = amount
                                         ui.answering(Of sd)(Sub(s) Return, Sub() f.Button1.PerformClick())
                                     End Sub, Sub() desk.m_2_1_4.PerformClick())
    End Sub

    Private Shared Function balance(ByVal desk As variz_bardasht_desk) As Double
        Return Val(desk.mandeh_hesab_tb_top.Text.Replace(",", ""))
    End Function

    <Fact>
    Public Sub a_deposit_then_a_withdrawal_change_the_desks_balance_by_their_amounts()
        one_member()
        Dim m As New main()
        Try
            Dim said = ui.boxes_said(Sub()
                                         Dim desk As variz_bardasht_desk = desk_on(m, 7001)
                                         Assert.Equal("7001", desk.account_num_tb.Text)
                                         Assert.Equal(0.0, balance(desk))
                                         Assert.Empty(cash(desk, 0, 500000))
                                         Assert.Equal(500000.0, balance(desk))
                                         Assert.Empty(cash(desk, 1, 120000))
                                         Assert.Equal(380000.0, balance(desk))
                                         Assert.Equal(New String() {"واریز نقدی", "برداشت نقدی"}, desk.Cyvoro.gh_customer.Select("", "radif").Select(Function(r) CStr(r("variz_type"))))
                                         ' A * typed into a name search is searched as written: no member has it, and no error.
                                         desk.ComboBox1.SelectedIndex = desk.ComboBox2.FindStringExact("f_name")
                                         desk.TextBox1.Text = "ع*ی"
                                         Assert.Equal(0, desk.Customer_listBindingSource.Count)
                                     End Sub)
            Assert.Empty(said)
        Finally
            m.Close()
            restore()
        End Try
    End Sub

    <Fact>
    Public Sub two_deposits_in_a_row_are_both_stored_as_deposits()
        one_member()
        Dim m As New main()
        Try
            ui.boxes_said(Sub()
                              Dim desk As variz_bardasht_desk = desk_on(m, 7001)
                              cash(desk, 0, 500000)
                              cash(desk, 0, 200000)
                          End Sub)
            Assert.Equal("واریز,واریز", ui.sql_value("SELECT group_concat(amalkard) FROM givtake"))
        Finally
            m.Close()
            restore()
        End Try
    End Sub

    <Fact>
    Public Sub the_cash_form_of_a_blocked_account_refuses_a_withdrawal_beyond_the_balance_less_the_minimum_and_stores_one_within_without_a_message()
        one_member()
        Dim m As New main()
        Try
            Dim desk As variz_bardasht_desk = Nothing
            Dim refused As List(Of String) = Nothing
            Dim said = ui.boxes_said(Sub()
                                         desk = desk_on(m, 7001)
                                         cash(desk, 0, 3000000)
                                         blocked_minimum(desk, 2000000)
                                         refused = cash(desk, 1, 1500000)
                                     End Sub)
            Assert.Contains(said, Function(s) s.Contains("مسدودی حساب"))
            Assert.NotEmpty(refused)
            ' Neither "new" nor the withdrawal within the balance less the minimum says anything.
            Assert.Empty(ui.boxes_said(Sub() Assert.Empty(cash(desk, 1, 800000))))
            Assert.Equal(2200000.0, balance(desk))
            Assert.Equal(800000.0, CDbl(ui.sql_value("SELECT sum(pardakht_sum) FROM givtake")))
        Finally
            m.Close()
            restore()
        End Try
    End Sub

    <Fact>
    Public Sub a_cheque_received_at_the_desk_is_in_the_due_date_list_of_its_date()
        one_member()
        Dim m As New main()
        Try
            Dim said = ui.boxes_said(Sub()
                                         Dim desk As variz_bardasht_desk = desk_on(m, 7001)
                                         ui.answering(Of daryafti_cheque)(Sub(f)
                                                                              f.m_2_1_2_3.PerformClick()
                                                                              f.saresid_textBox.Text = "1405/11/20"
                                                                              f.feetextbox.Value = 750000
                                                                              f.bank_nameTextBox1.Text = "ملی"
                                                                              f.acc_numTextBox4.Text = "123"
                                                                              f.paper_numTextBox3.Text = "456"
                                                                              ui.answering(Of save_dialoge)(Sub(s) Return, Sub() f.save_button.PerformClick())
                                                                          End Sub, Sub() desk.m_2_1_2.PerformClick())
                                         Assert.Equal(750000.0, balance(desk))
                                     End Sub)
            Assert.Empty(said)
            Dim list As cheque_daryafti_sarresid = open_from_main(m, "لیست چک ها ی دریافتی از مشتری بر اساس سررسید")
            For Each due As String In New String() {"1405/11/19", "1405/11/20"}
                list.d1_tb.Text = due
                list.d2_tb.Text = due
                list.Button4.PerformClick()
                Assert.Equal(If(due = "1405/11/20", 1, 0), list.Cyvoro.new_check.Rows.Count)
            Next
            Assert.Equal(7001, list.Cyvoro.new_check(0).pardakht_code)
            Assert.Equal(750000.0, CDbl(list.bed_sum_tb.Value))
            ' After a search that finds none, "all cheques" totals the rows it loads.
            list.d1_tb.Text = "1405/11/19"
            list.d2_tb.Text = "1405/11/19"
            list.Button4.PerformClick()
            list.Button1.PerformClick()
            Assert.Equal(750000.0, CDbl(list.bed_sum_tb.Value))
        Finally
            m.Close()
            restore()
        End Try
    End Sub

    <Fact>
    Public Sub the_activity_report_holds_the_accounts_rows_in_date_order_with_the_running_balance()
        one_member()
        ui.run_sql("INSERT INTO givtake (num, account_num, info, [date], daryaft_sum, pardakht_sum) VALUES (1, 7001, 'علی', '1399/05/10', 0, 100000)",
                   "INSERT INTO givtake (num, account_num, info, [date], daryaft_sum, pardakht_sum) VALUES (2, 7001, 'علی', '1399/03/01', 400000, 0)",
                   "INSERT INTO givtake (num, account_num, info, [date], daryaft_sum, pardakht_sum) VALUES (3, 7002, 'مریم', '1399/04/20', 900000, 0)",
                   "INSERT INTO new_check (num, factor_type, pardakht_code, pardakht_date, saresid, mablaq) VALUES (1, 'variz', 7001, '1399/04/01', '1399/09/01', 50000)")
        Dim m As New main()
        Try
            Dim rep As customer_karkard_rep = open_from_main(m, "گزارش کارکرد حساب مشتری")
            find_account(rep, rep.ComboBox1, rep.ComboBox2, rep.TextBox1, 7001)
            Dim printed As DataView = Nothing
            ui.answering(Of olampus_ns.print_select)(Sub(p) printed = p.rows, Sub() rep.گزارشکارکردحسابمشتریToolStripMenuItem.PerformClick())
            Assert.Equal(New String() {"1399/03/01", "1399/04/01", "1399/05/10"}, printed.Cast(Of DataRowView)().Select(Function(r) CStr(r("datee"))))
            Assert.All(printed.Cast(Of DataRowView)(), Sub(r) Assert.Equal(7001, CInt(r("num"))))
            Assert.Equal(New Double() {400000, 450000, 350000}, printed.Cast(Of DataRowView)().Select(Function(r) CDbl(r("mandeh"))))
            rep.ComboBox1.SelectedIndex = rep.ComboBox2.FindStringExact("f_name")
            rep.TextBox1.Text = "عل["
            Assert.Equal(0, rep.Customer_listBindingSource.Count)
        Finally
            m.Close()
            restore()
        End Try
    End Sub
End Class
