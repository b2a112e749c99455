' The fund's reports, opened from main's reports menu, on documents written to the base tables: cash box 1 opens
' 1399/02/01 with 2,000,000; member 101 deposits 500,000 and withdraws 120,000; a loan of 2,000,000 is paid with its
' commission spread over the instalments (10,000 each); the first instalment of 210,000 comes in. Money in: 2,710,000
' (opening 2,000,000, deposit 500,000, instalment 200,000, commission 10,000); money out: 2,120,000.
Public Class reports_tests
    Implements IDisposable

    ''' <summary>
    ''' Every document the constructor writes is dated inside this period. Each test that asks for a
    ''' range types these two dates into the report's from and to boxes.
    ''' </summary>
    Private Const d1 As String = "1399/02/01", d2 As String = "1399/02/31"
    ''' <summary>
    ''' The main window is shown in the constructor and closed in Dispose; open, click_item and
    ''' every MDI child lookup below go through it.
    ''' </summary>
    Private ReadOnly m As main

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this seed runs before every test and Dispose
    ''' undoes it after. A test may therefore change the data (pay a loan into an account, delete
    ''' the cash boxes) without affecting the others.
    ''' </summary>
    Public Sub New()
        ui.fresh_db("main")
        ' Emptying sandoq leaves only the two cash boxes written next, so the cash-box totals come
        ' from these rows alone.
        ui.run_sql("DELETE FROM sandoq")
        insert("sandoq", "num, sandoq_name, first_cash, first_mojoodi_date", 1, "صندوق 1", 2000000.0, d1)
        ' With a zero opening balance, box 2 adds nothing to any cash-box total, so the figures
        ' asserted below all come from box 1.
        insert("sandoq", "num, sandoq_name, first_cash, first_mojoodi_date", 2, "صندوق 2", 0.0, d1) ' and an empty one
        insert("info", "num, f_name, l_name", 101, "علی", "رضایی")
        insert("givtake", "num, account_num, info, [date], daryaft_sum, pardakht_sum, sandoq_num, sandoq_name", 1, 101, "علی رضایی", "1399/02/05", 500000.0, 0.0, 1, "صندوق 1")
        insert("givtake", "num, account_num, info, [date], daryaft_sum, pardakht_sum, sandoq_num, sandoq_name", 2, 101, "علی رضایی", "1399/02/06", 0.0, 120000.0, 1, "صندوق 1")
        ' varizi_vam_mablaq 0 means none of the loan is paid into the member's account; one test
        ' sets it to 2,000,000 and sees money in rise by that much. A commission of 100,000 over
        ' 10 instalments gives per_qest_karmozd 10,000.
        insert("vam", "num, customer_account_num, customer_name, vam_mablaq, varizi_vam_mablaq, karmozd_amount, per_qest_karmozd, karmozd_take_type_code, aqsat_tedad, datee, sandoq_num, sandoq_name",
               1, 101, "علی رضایی", 2000000.0, 0.0, 100000.0, 10000.0, 0, 10, "1399/02/10", 1, "صندوق 1")
        ' The instalment of 210,000 is 200,000 of principal plus the 10,000 commission share. The
        ' reports book the two apart, which is why the drill-downs below find 200,000 and 10,000.
        insert("aqsat", "num, vam_number, serial, daryaft_date, qest_amount, mablaq_dirkard, tedad_rooz_dirkard, name, sandoq_num, sandoq_name", 1, 1, 1, "1399/02/20", 210000.0, 0.0, 0, "علی رضایی", 1, "صندوق 1")
        public_objects.khjhhjfz = "12" ' what a passed master.hle leaves: the reports' gated buttons are on
        ' My.Forms gives main's default instance; after Dispose closes it, the next access makes a
        ' new one.
        m = zaltatra.My.MyProject.Forms.main
        m.Show()
    End Sub

    ''' <summary>
    ''' Closing main also closes its MDI report windows; then the gate value is cleared and fresh_db
    ''' runs again before the next test seeds.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m.Close()
        public_objects.khjhhjfz = ""
        ui.fresh_db("main")
    End Sub

    ''' <summary>
    ''' Builds one ? per value (three values give "?, ?, ?") and binds the values in order to the
    ''' listed columns, so the two counts must match. Table and column names are pasted into the
    ''' SQL, so they are the literal names written in these tests.
    ''' </summary>
    Private Shared Sub insert(ByVal table As String, ByVal cols As String, ByVal ParamArray values() As Object)
        Dim marks As String = String.Join(", ", Enumerable.Repeat("?", values.Length))
        ui.run_sql_with("INSERT INTO " & table & " (" & cols & ") VALUES (" & marks & ")", values)
    End Sub

    ' The screen the reports menu item opens.
    Private Function open(Of T As Form)(ByVal caption As String) As T
        ' Last picks the newest window of type T when several are open, and throws if the click
        ' opened none.
        ui.click_item(m.reports_menu, caption)
        Return m.MdiChildren.OfType(Of T)().Last()
    End Function

    ' A click on the details button of a grid row.
    Private Shared Sub click_details(ByVal grid As DataGridView, ByVal row As Integer)
        ' OnCellContentClick is protected, so it is invoked by reflection to raise
        ' CellContentClick as if column 0 of the row were clicked. That reaches the details
        ' handler only while the details button is the grid's first column, which the
        ' profit-and-loss test checks.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    ''' <summary>
    ''' Converts the three total boxes' Value to Double so one Assert.Equal checks them together, in
    ''' the order out, in, balance. The balance is in minus out, e.g. 2,710,000 − 2,120,000 =
    ''' 590,000.
    ''' </summary>
    Private Shared Function sums(ByVal bed As Object, ByVal bes As Object, ByVal mandeh As Object) As Double()
        Return {CDbl(bed), CDbl(bes), CDbl(mandeh)}
    End Function

    <Fact>
    Public Sub cash_box_activity_document_sums_and_counts_match_the_documents_and_drill_down_to_the_instalment()
        Dim activity As gh_sandoq_rep = open(Of gh_sandoq_rep)("گزارش کارکرد صندوق ها")
        activity.from_date.Text = d1 : activity.to_date.Text = d2
        activity.Button1.PerformClick()
        ' Six rows, one per money movement: opening 2,000,000, deposit 500,000, withdrawal
        ' 120,000, loan paid 2,000,000, instalment 200,000 and commission 10,000.
        Assert.Equal(6, activity.Cyvoro.gh_sandoq.Rows.Count)
        Assert.Equal({2120000.0, 2710000.0, 590000.0}, sums(activity.bed_sum_tb.Value, activity.bes_sum.Value, activity.mandeh_sum.Value))

        Dim sum As gh_sandoq_asnad_sum = open(Of gh_sandoq_asnad_sum)("گزارش جمع ریالی اسناد صادره صندوق های تعریف شده برنامه")
        sum.from_date.Text = d1 : sum.to_date.Text = d2
        sum.Button1.PerformClick()
        ' The document-sum report must give the same three totals as the activity report.
        Assert.Equal({2120000.0, 2710000.0, 590000.0}, sums(sum.bed_sum_tb.Value, sum.bes_sum.Value, sum.mandeh_sum.Value))
        Dim behind As DataRow() = Nothing
        ' answering runs the click and hands the gh_sandoq_comm_rep it opens to the first
        ' delegate, which copies the dialog's rows out. Row 5 of the sum grid is the instalments'
        ' row, and its one row carries only the 200,000 principal.
        ui.answering(Of gh_sandoq_comm_rep)(Sub(d) behind = d.Cyvoro.gh_sandoq.Select(), Sub() click_details(sum.DataGridView2, 5))
        Assert.Equal("1399/02/20", Assert.Single(behind)("datee"))
        Assert.Equal(200000.0, behind(0)("bestankar"))

        Dim count As sandoq_asnad_list = open(Of sandoq_asnad_list)("تعداد اسناد صادره صندوق")
        count.from_date.Text = d1 : count.to_date.Text = d2
        count.Button2.PerformClick()
        ' The bes column of this report holds counts, and they sum to the six documents.
        Assert.Equal(6.0, CDbl(count.Cyvoro.traznameh_dt.Compute("Sum(bes)", "")))

        ' The older cash-box report: the documents' rows (instalments whole, without the opening balance) in its report.
        Dim older As sandoq_rep = open(Of sandoq_rep)("گزارش صندوق")
        older.MaskedTextBox1.Text = d1 : older.MaskedTextBox2.Text = d2
        Dim shown As String = Nothing
        ' The older report shows its result in a window of its own; the handler keeps that
        ' window's title, which names the report it loaded.
        ui.answering(Of Form)(Sub(w) shown = w.Text, Sub() older.Button1.PerformClick())
        ' This report leaves out the opening balance and the loan and counts the instalment whole:
        ' out 120,000; in 500,000 + 210,000 = 710,000.
        Assert.Equal({120000.0, 710000.0}, {CDbl(older.Rep.total_sandoq_rep.Compute("Sum(bedehkar)", "")), CDbl(older.Rep.total_sandoq_rep.Compute("Sum(bestankar)", ""))})
        Assert.Contains("sandoq_karkard_kol_rep", shown)
    End Sub

    <Fact>
    Public Sub the_older_cash_box_report_without_a_cash_box_offers_the_definition_and_closes()
        ' With no cash box defined, the older report offers the cash-box definition instead of
        ' opening.
        ui.run_sql("DELETE FROM sandoq")
        Dim offered As New List(Of Type)
        ' Each dialog that opens is recorded and closed with OK, so the click returns instead of
        ' waiting on a modal window.
        ui.answering(Of Form)(Sub(f)
                                  offered.Add(f.GetType())
                                  f.DialogResult = DialogResult.OK
                              End Sub, Sub() ui.click_item(m.reports_menu, "گزارش صندوق"))
        ' DoEvents lets queued window messages run before the check that no sandoq_rep window
        ' stayed open.
        Application.DoEvents()
        Assert.Contains(GetType(sandoq_info), offered)
        Assert.Empty(m.MdiChildren.OfType(Of sandoq_rep)())
        ' The main window still opens the next report.
        Assert.NotNull(open(Of gh_sandoq_rep)("گزارش کارکرد صندوق ها"))
    End Sub

    <Fact>
    Public Sub profit_and_balance_sheet_match_the_documents_drill_down_and_reconcile_a_deposit_without_a_cash_box()
        Dim pl As gh_sandog_sood_rep = open(Of gh_sandog_sood_rep)("گزارش سود و زیان موسسه")
        pl.from_date.Text = d1 : pl.to_date.Text = d2
        pl.Button1.PerformClick()
        ' The only income in the period is the 10,000 commission taken with the instalment, and
        ' there is no expense: out 0, in 10,000, balance 10,000.
        Assert.Equal({0.0, 10000.0, 10000.0}, sums(pl.bed_sum_tb.Value, pl.bes_sum.Value, pl.mandeh_sum.Value))
        Dim behind As DataRow() = Nothing
        ' Row 1 is the commission spread over instalments (see the titles test); its drill-down
        ' holds the single 10,000 row.
        ui.answering(Of gh_sandoq_comm_rep)(Sub(d) behind = d.Cyvoro.gh_sandoq.Select(), Sub() click_details(pl.DataGridView2, 1))
        Assert.Equal(10000.0, Assert.Single(behind)("bestankar"))
        ' The custom print (F8) hands the commissions and the income total to the report.
        Dim texts As New Dictionary(Of String, String)
        ui.answering(Of Form)(Sub(w)
                                  ' The print form lists its texts in TextsGrid, with the name in
                                  ' cell 0 and the value in cell 1; the dictionary maps one to the
                                  ' other.
                                  For Each r As DataGridViewRow In DirectCast(w.Controls.Find("TextsGrid", True)(0), DataGridView).Rows
                                      texts(r.Cells(0).Value.ToString) = r.Cells(1).Value.ToString
                                  Next
                              End Sub, Sub() pl.Button2.PerformClick())
        ' Amounts reach the report formatted with thousands separators.
        Assert.Equal("10,000", texts("karmozd_tb"))
        Assert.Equal("10,000", texts("daramad_sum"))
        ' Opened again with the layout it saved, its details buttons stay the grid's first column, where the click looks.
        pl.Close()
        ' A fresh window opens after Close, so this reads the layout restored from what the closed
        ' window saved.
        Assert.Equal(0, open(Of gh_sandog_sood_rep)("گزارش سود و زیان موسسه").butt_col.Index)

        Dim sheet As gh_traznameh_rep = open(Of gh_traznameh_rep)("گزارش کلی کارکرد موسسه ( ترازنامه)")
        sheet.from_date.Text = d1 : sheet.to_date.Text = d2
        sheet.Button1.PerformClick()
        ' In is 500,000 + 200,000 + 10,000 = 710,000, and the balance is 710,000 − 4,120,000 =
        ' −3,410,000.
        Assert.Equal({4120000.0, 710000.0, -3410000.0}, sums(sheet.bed_sum_tb.Value, sheet.bes_sum.Value, sheet.mandeh_sum.Value))
        ' Row 4 is the instalments; its details are gh_common_rep's instalment list.
        Assert.Equal("اقساط دریافتی", sheet.Cyvoro.traznameh_dt.Rows(4)("share_hesab"))
        ' The balance sheet's details open gh_common_rep, whose gh_rooznameh rows are copied out;
        ' its one instalment row holds the 200,000 principal.
        ui.answering(Of gh_common_rep)(Sub(d) behind = d.Cyvoro.gh_rooznameh.Select(), Sub() click_details(sheet.DataGridView2, 4))
        Assert.Equal(200000.0, Assert.Single(behind)("bestankar"))

        ' A deposit into a cash box that is not defined shows as a difference on the deposits' account.
        insert("givtake", "num, account_num, [date], daryaft_sum, pardakht_sum, sandoq_num", 3, 101, "1399/02/07", 70000.0, 0.0, 9)
        ' Button2 opens the reconciliation as an MDI child; Single also checks that only one
        ' opened.
        sheet.Button2.PerformClick()
        Dim diff As diff_form = m.MdiChildren.OfType(Of diff_form)().Single()
        diff.from_date.Text = d1 : diff.to_date.Text = d2
        diff.Button1.PerformClick()
        Dim deposits As DataRow = diff.diff_dt.Select("share_hesab='واریز نقدی مشتریان'")(0)
        ' kol_mablaq 500,000 + 70,000 = 570,000 against tarif_mablaq 500,000 leaves a diff of
        ' 70,000, and diff_sum totals the same 70,000.
        Assert.Equal({570000.0, 500000.0, 70000.0}, {deposits("kol_mablaq"), deposits("tarif_mablaq"), deposits("diff")})
        Assert.Equal(70000.0, CDbl(diff.diff_sum.Value))
    End Sub

    ' The instalment list behind the balance sheet, printed twice, prints its one row each time, under the report date.
    <Fact>
    Public Sub the_balance_sheets_detail_list_prints_its_rows_once_each_time()
        Dim sheet As gh_traznameh_rep = open(Of gh_traznameh_rep)("گزارش کلی کارکرد موسسه ( ترازنامه)")
        sheet.from_date.Text = d1 : sheet.to_date.Text = d2
        sheet.Button1.PerformClick()
        Dim printed As New List(Of Integer), headers As List(Of String) = Nothing
        ui.answering(Of gh_common_rep)(Sub(d)
                                           ' The print button is pressed twice on the same details
                                           ' window. Each press opens print_select, whose rows are
                                           ' counted, so rows left over from the first print would
                                           ' show in the second count.
                                           For i As Integer = 1 To 2
                                               ui.answering(Of olampus_ns.print_select)(Sub(p)
                                                                                            printed.Add(p.rows.Count)
                                                                                            headers = p.header_lines
                                                                                        End Sub, Sub() d.Button2.PerformClick())
                                           Next
                                       End Sub, Sub() click_details(sheet.DataGridView2, 4))
        Assert.Equal({1, 1}, printed)
        ' headers(2) is the third header line, which must start with the report-date label.
        Assert.StartsWith("تاریخ گزارش: ", headers(2))
    End Sub

    <Fact>
    Public Sub profit_and_loss_rows_show_their_titles()
        Dim pl As gh_sandog_sood_rep = open(Of gh_sandog_sood_rep)("گزارش سود و زیان موسسه")
        pl.from_date.Text = d1 : pl.to_date.Text = d2
        pl.Button1.PerformClick()
        ' The column name is read from the typed table rather than written here, and each grid
        ' row's cell in that column gives its title. The five expected titles follow grid order,
        ' so row 1 is the one the profit test drills into.
        Dim title As String = pl.Cyvoro.sandoq_sood.titleColumn.ColumnName
        Assert.Equal({"جمع کارمزد دریافتی بصورت یکجا", "جمع کارمزد دریافتی تقسیم شده روی اقساط", "جمع دیرکرد وام", "جمع درآمد", "جمع هزینه"},
                     pl.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(title).Value)))
    End Sub

    <Fact>
    Public Sub the_reconciliation_grid_shows_and_prints_a_row_per_account()
        ' The reconciliation opens from the balance sheet's Button2 before the sheet is loaded;
        ' its own range is set below.
        open(Of gh_traznameh_rep)("گزارش کلی کارکرد موسسه ( ترازنامه)").Button2.PerformClick()
        Dim diff As diff_form = m.MdiChildren.OfType(Of diff_form)().Single()
        diff.from_date.Text = d1 : diff.to_date.Text = d2
        diff.Button1.PerformClick()
        ' Sixteen rows, one per account compared.
        Assert.Equal(16, diff.DataGridView2.Rows.Count)
        Dim printed As DataView = Nothing
        ' The DataView handed to print_select is kept and filtered afterwards to the customer
        ' deposits' row.
        ui.answering(Of olampus_ns.print_select)(Sub(p) printed = p.rows, Sub() diff.Button3.PerformClick())
        printed.RowFilter = "share_hesab='واریز نقدی مشتریان'"
        ' Without a deposit into an undefined box, the deposits reconcile: 500,000 in both columns
        ' and a diff of 0.
        Assert.Equal({500000.0, 500000.0, 0.0}, {CDbl(printed(0)("kol_mablaq")), CDbl(printed(0)("tarif_mablaq")), CDbl(printed(0)("diff"))})
    End Sub

    ' Loans paid into the member's account are money into the cash box, as the cash-box report counts them.
    <Fact>
    Public Sub the_cash_box_document_sums_count_the_loans_paid_into_accounts()
        ' Paying the whole 2,000,000 into the member's account adds it to money in: 2,710,000 +
        ' 2,000,000 = 4,710,000, leaving a balance of 4,710,000 − 2,120,000 = 2,590,000.
        ui.run_sql("UPDATE vam SET varizi_vam_mablaq = 2000000")
        Dim sum As gh_sandoq_asnad_sum = open(Of gh_sandoq_asnad_sum)("گزارش جمع ریالی اسناد صادره صندوق های تعریف شده برنامه")
        sum.from_date.Text = d1 : sum.to_date.Text = d2
        sum.Button1.PerformClick()
        Assert.Equal({2120000.0, 4710000.0, 2590000.0}, sums(sum.bed_sum_tb.Value, sum.bes_sum.Value, sum.mandeh_sum.Value))
    End Sub

    ' The loan's instalments of 210,000 fall due monthly from 1399/03/10; one is paid, so it is overdue. Printed with F9,
    ' the list keeps its one row.
    <Fact>
    Public Sub the_overdue_list_keeps_its_one_row_after_printing()
        ' Ten instalments of 210,000 come to 2,100,000; one has been received, so 2,100,000 −
        ' 210,000 = 1,890,000 remains.
        ui.run_sql("UPDATE vam SET first_saresid = '1399/03/10', sarresid_inteval_days = 30, first_qest_mablaq = 210000, aqsat_mablaq = 210000")
        ui.click_item(m.loans_menu, "گزارش اقساط  معوقه (عقب افتاده) مشتریان")
        Dim late As gh_aqsat_takhir_rep = m.MdiChildren.OfType(Of gh_aqsat_takhir_rep)().Single()
        ' This report is loaded with no date range typed.
        late.Button1.PerformClick()
        Assert.Equal(1890000.0, late.Cyvoro.gh_aqsat_takhir.Rows(0)("aqsat_mandeh_sum"))
        Dim printed As Integer = 0
        ui.answering(Of olampus_ns.print_select)(Sub(p) printed = p.rows.Count, Sub() late.Button2.PerformClick())
        ' After printing, the list still has its one row, and the print saw only that row.
        Assert.Equal({1, 1}, {printed, late.DataGridView2.Rows.Count})
    End Sub

    <Fact>
    Public Sub daily_operations_and_the_users_journal_match_the_documents_and_print_their_rows()
        Dim ops As gh_common_rep = open(Of gh_common_rep)("گزارش عملکرد و فعالیت های روزانه")
        ops.from_date.Text = d1 : ops.to_date.Text = d2
        ' Selecting an entry of ComboBox1 loads the list with no button press. This entry gives
        ' the deposit and the withdrawal: 500,000 − 120,000 = 380,000.
        ops.ComboBox1.SelectedIndex = 16
        Assert.Equal(2, ops.Cyvoro.gh_rooznameh.Rows.Count)
        Assert.Equal({120000.0, 500000.0, 380000.0}, sums(ops.bed_sum_tb.Value, ops.bes_sum.Value, ops.mandeh_sum.Value))

        Dim journal As gh_rooznameh_rep = open(Of gh_rooznameh_rep)("لیست فعالیت های روزانه انجام شده کاربران")
        journal.from_date.Text = d1 : journal.to_date.Text = d2
        journal.Button1.PerformClick()
        ' The journal covers all six documents, so its totals equal the cash-box activity
        ' report's.
        Assert.Equal({2120000.0, 2710000.0, 590000.0}, sums(journal.bed_sum_tb.Value, journal.bes_sum.Value, journal.mandeh_sum.Value))
        Dim printed As Integer = 0
        ui.answering(Of olampus_ns.print_select)(Sub(p) printed = p.rows.Count, Sub() journal.Button2.PerformClick())
        Assert.Equal(6, printed)
    End Sub

    <Fact>
    Public Sub bank_activity_of_the_bank_picked_matches_its_documents_and_prints_them()
        ' Bank 5 opens with 1,000,000 on d1. The next three rows are a deposit from cash box 1, a
        ' withdrawal to it, and a cheque of 50,000 written on the bank.
        insert("bank_info", "num, bank_name, hesab_num, first_mojoodi, first_mojoodi_date", 5, "ملت", "1234", 1000000.0, d1)
        insert("bank_variz_naqdi", "num, bank_code, bank_name, variz_mblaq, variz_date, sandoq_code, sandoq_name", 1, 5, "ملت", 300000.0, "1399/02/08", 1, "صندوق 1")
        insert("bank_bardasht_naqdi", "num, bank_code, bank_name, bardasht_mblaq, bardasht_date, sandoq_code, sandoq_name", 1, 5, "ملت", 100000.0, "1399/02/09", 1, "صندوق 1")
        insert("out_cheque_khodeman", "num, factor_code, status_code, bank_code, bank_name, cheq_mablaq, sodoor_date", 1, 101, 1, 5, "ملت", 50000.0, "1399/02/12")
        Dim bank As gh_bank_rep = open(Of gh_bank_rep)("گزارش کارکرد بانک ها")
        ' RadioButton2 switches to a single chosen bank; Button3 opens bank_select, and accepting
        ' it fills bank_code_tb with the one bank defined.
        bank.RadioButton2.Checked = True
        ui.answering(Of bank_select)(Sub(d) d.DialogResult = DialogResult.OK, Sub() bank.Button3.PerformClick())
        Assert.Equal("5", bank.bank_code_tb.Text)
        bank.from_date.Text = d1 : bank.to_date.Text = d2
        ' Out is 100,000 + 50,000 = 150,000, in is 1,000,000 + 300,000 = 1,300,000, and the
        ' balance is 1,150,000.
        bank.Button1.PerformClick()
        ' In: the opening balance and the deposit; out: the withdrawal and the cheque paid.
        Assert.Equal({150000.0, 1300000.0, 1150000.0}, sums(bank.bed_sum_tb.Value, bank.bes_sum.Value, bank.mandeh_sum.Value))
        ' The print gets one row for each of the four bank documents.
        Dim printed As Integer = 0
        ui.answering(Of olampus_ns.print_select)(Sub(p) printed = p.rows.Count, Sub() bank.Button2.PerformClick())
        Assert.Equal(4, printed)
    End Sub

    <Fact>
    Public Sub the_loans_chart_shows_the_instalments_and_commissions_received_in_every_cash_box()
        Dim loans As chart_rep = open(Of chart_rep)("نمودار مقایسه ای ماهیانه وام های داده شده")
        ' Year 1399, months 2 to 2, so each chart has a single point, read from row 0's ay column.
        loans.year_Numeric.Value = 1399 : loans.from_month1.Value = 2 : loans.to_month1.Value = 2
        Dim month As New List(Of Double)
        ' The two chart types give the whole instalment of 210,000 and the 10,000 commission
        ' received in month 2, taken over both cash boxes.
        For Each type As Integer In {18, 34}
            loans.vam_chart_type_cb.SelectedIndex = type
            loans.Button26.PerformClick()
            month.Add(CDbl(DirectCast(loans.Chart1.DataSource, DataTable).Rows(0)("ay")))
        Next
        Assert.Equal({210000.0, 10000.0}, month)
    End Sub

    <Fact>
    Public Sub the_charts_show_the_months_loans_and_cash_box_balance_each_in_its_own_window()
        Dim loans As chart_rep = open(Of chart_rep)("نمودار مقایسه ای ماهیانه وام های داده شده")
        loans.year_Numeric.Value = 1399 : loans.from_month1.Value = 2 : loans.to_month1.Value = 2
        ' Chart type 0 gives the 2,000,000 loan paid in month 2.
        loans.vam_chart_type_cb.SelectedIndex = 0
        loans.Button26.PerformClick()
        Assert.Equal(2000000.0, DirectCast(loans.Chart1.DataSource, DataTable).Rows(0)("ay"))

        ' With the loans chart open, the cash-box chart opens in a window of its own.
        ui.click_item(m.reports_menu, "نمودار مقایسه ای ماهیانه موجودی صندوق")
        ' Single with c IsNot loans fails unless a second chart_rep window opened, so the menu
        ' item must not reuse the loans chart.
        Dim balance As chart_rep = m.MdiChildren.OfType(Of chart_rep)().Single(Function(c) c IsNot loans)
        ' The loans window stays on its first tab, while the new one opens on its second, the
        ' balance tab.
        Assert.Equal({0, 1}, {loans.TabControl1.SelectedIndex, balance.TabControl1.SelectedIndex})
        balance.year_Num2.Value = 1399 : balance.from_month.Value = 2 : balance.to_month.Value = 2
        balance.Button7.PerformClick()
        ' The month's balance matches the 590,000 of the cash-box activity report.
        Assert.Equal(590000.0, DirectCast(balance.Chart1.DataSource, DataTable).Rows(0)("ay"))
    End Sub
End Class
