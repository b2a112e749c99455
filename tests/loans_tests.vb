' The loan jobs through their screens, as main opens them: requests, loans, instalments, settlement and reports.
Public Class loans_tests

    ''' <summary>
    ''' |DataDirectory| resolves to the application domain's data directory, so this reaches the
    ''' same main.mdf the screens use.
    ''' </summary>
    Private Const main_db As String = "Data Source=|DataDirectory|\data\base\main.mdf"

    ''' <summary>
    ''' Takes the first row only; an empty result throws, so a missing record fails the test there.
    ''' </summary>
    Private Shared Function row(ByVal sql As String) As DataRow
        Return public_objects.major.search_engine(sql, main_db).Rows(0)
    End Function

    ' A member with 2,000,000 in the account.
    Private Shared Sub member()
        ' The givtake deposit gives the member a balance of 2,000,000, and the mobile is the
        ' number the SMS test expects.
        ui.run_sql("INSERT INTO info (num, f_name, l_name, mobile) VALUES (5001, 'علی', 'رضایی', '09120000001')",
                   "INSERT INTO givtake (num, account_num, [date], daryaft_sum, pardakht_sum) VALUES (1, 5001, '1403/01/01', 2000000, 0)")
    End Sub

    <Fact>
    Public Sub a_request_entered_for_a_member_is_saved_waiting_with_the_members_name_and_balance_and_found_by_search()
        ' Both before and in Finally, so neither this test's rows nor an earlier test's rows reach
        ' another test.
        ui.fresh_db("main")
        Try
            member()
            ' A request of another person, so the name search below must filter down to one row.
            ui.run_sql("INSERT INTO vam_request (num, account_num, name, cash, paid_status) VALUES (900, 6000, 'مریم کریمی', 500000, 'در انتظار')")
            ' My.Forms gives the project's default instance of the form.
            Dim f As vam_request = zaltatra.My.MyProject.Forms.vam_request
            f.Show()
            ' m_3_1_3 starts a new request.
            f.m_3_1_3.PerformClick()
            f.account_num_tb.Text = "5001"
            ' An amount typed and cleared is asked for.
            f.cash_tb.Focus()
            f.cash_tb.Text = "500000"
            f.cash_tb.Text = ""
            f.avg_mablaq_tb.Focus()
            Assert.Equal({"کاربر گرامی:مبلغ درخواستی وارد نشده است"}, ui.boxes_said(Sub() f.save_button.PerformClick()))
            f.cash_tb.Focus()
            f.cash_tb.Text = "10000000"
            f.avg_mablaq_tb.Focus()
            ' The save notice is closed when it appears.
            ui.answering(Of save_dialoge)(Sub(d) d.Close(), Sub() f.save_button.PerformClick())
            ui.answering(Of customer_search_sub)(Sub(s)
                                                     s.ComboBox1.SelectedIndex = s.ComboBox2.FindStringExact("name")
                                                     s.TextBox1.Text = "علی"
                                                     s.Button1.PerformClick()
                                                 End Sub, Sub() f.search_button.PerformClick())
            ' Of the two requests, only the one for "علی" is left after the search.
            Assert.Equal(1, f.Cyvoro.vam_request.Rows.Count)
            f.Close()
            Dim r As DataRow = row("SELECT * FROM vam_request WHERE num=1001")
            Assert.Equal(1001, r("num"))
            Assert.Equal("علی رضایی", r("name"))
            Assert.Equal(10000000.0, r("cash"))
            ' mandeh takes the member's balance of 2,000,000 at request time.
            Assert.Equal(2000000.0, r("mandeh"))
            Assert.Equal("در انتظار", r("paid_status"))
            ' The request date is today in the program's own date format.
            Assert.Equal(public_objects.major.current_date_read(public_objects.soft_title), r("request_date"))
        Finally
            ui.fresh_db("main")
        End Try
    End Sub

    ' The fund around a loan: the member, a loan type of 4% commission and 5,000 a day late fee, cash box 1 as
    ' the current one, and the member's request for 10,000,000. Returns what setting.ini held, for restore().
    Private Shared Function fund() As String
        ' main is rebuilt before member() inserts, so fund() also works after a test that left
        ' rows behind.
        ui.fresh_db("main")
        Dim ini As String = public_objects.major.pathh("\data\setting.ini")
        ' Read before cash_box_chosen changes the file, so restore() can write the original text
        ' back.
        Dim before As String = ui.file_text(ini)
        member()
        ' INSERT OR REPLACE covers a fresh database that already has loan type 1001.
        ui.run_sql("INSERT OR REPLACE INTO vam_type (num, vam_name, karmozd_percent, dirkard_mablaq) VALUES (1001, 'قرض الحسنه', 4, 5000)",
                   "INSERT INTO sandoq (num, sandoq_name, first_cash) VALUES (1, 'صندوق مرکزی', 50000000)",
                   "INSERT INTO vam_request (num, account_num, name, cash, paid_status, request_date) VALUES (1001, 5001, 'علی رضایی', 10000000, 'در انتظار', '1403/01/05')")
        ui.cash_box_chosen(1, "صندوق مرکزی")
        Return before
    End Function

    Private Shared Sub restore(ByVal before As String)
        ui.put_back(public_objects.major.pathh("\data\setting.ini"), before)
        ui.fresh_db("main")
    End Sub

    ' A loan granted on the fund's request: 1,200,000 in 12 monthly instalments of 100,000 from 1403/01/10, with
    ' paid of them received on their due dates.
    Private Shared Sub loan(ByVal paid As Integer)
        Dim first As String = "1403/01/10"
        ' With no commission, the 12 instalments of 100,000 add up to the loan's 1,200,000. The
        ' loan is dated 1402/12/10, before its first due date.
        ui.run_sql("INSERT INTO vam (num, customer_account_num, customer_name, vam_mablaq, varizi_vam_mablaq, karmozd_amount, aqsat_tedad, " &
                   "first_saresid, aqsat_mablaq, first_qest_mablaq, per_qest_mablaq, per_qest_karmozd, sarresid_inteval, sarresid_inteval_days, " &
                   "karmozd_take_type, karmozd_take_type_code, vam_status, vam_type_code, vam_type, request_number, datee, sandoq_num, sandoq_name) " &
                   "VALUES (1001, 5001, 'علی رضایی', 1200000, 1200000, 0, 12, '" & first & "', 100000, 100000, 100000, 0, '1 ماه', 30, " &
                   "'تقسیم کارمزد روی اقساط', 0, 'تسویه نشده', 1001, 'قرض الحسنه', 1001, '1402/12/10', 1, 'صندوق مرکزی')")
        ' Instalment k falls due k−1 steps of 30 days after the first due date and is received
        ' that same day, so none is late. For example, k = 1 gives the first date itself.
        For k As Integer = 1 To paid
            ui.run_sql("INSERT INTO aqsat (num, vam_number, serial, saresid_date, daryaft_date, qest_amount, girandeh_account_num, sandoq_num) VALUES (" &
                       k & ", 1001, " & k & ", '" & public_objects.next_qest_cal(first, 30, k - 1) & "', '" & public_objects.next_qest_cal(first, 30, k - 1) & "', 100000, 5001, 1)")
        Next
    End Sub

    <Fact>
    Public Sub a_loans_status_changed_in_vam_status_change_shows_in_vam_list_tasvieh()
        Dim before As String = fund()
        Try
            ' All 12 instalments are paid, so the list marks the loan "تسویه" before its status is
            ' changed.
            loan(12)
            Dim l As vam_list_tasvieh = zaltatra.My.MyProject.Forms.vam_list_tasvieh
            l.Show()
            l.Button2.PerformClick()
            Assert.Equal("تسویه", l.Vam_stLabel1.Text)
            ' sd's notice is closed. In the dialog, index 0 picks the settled status, Button4 and
            ' the text fill the settlement details, and Button1 saves.
            ui.answering(Of sd)(Sub(d) d.Close(),
                Sub() ui.answering(Of vam_status_change)(Sub(c)
                                                             c.Vam_statusComboBox.Focus()
                                                             c.Vam_statusComboBox.SelectedIndex = 0
                                                             c.Button4.PerformClick()
                                                             c.TextBox1.Focus()
                                                             c.TextBox1.Text = "با چک"
                                                             c.Button1.PerformClick()
                                                         End Sub, Sub() l.Button1.PerformClick()))
            Dim v As DataRow = row("SELECT vam_status, vam_tasvieh_date, vam_tasvieh_desc FROM vam")
            ' The settlement date is today's date.
            Assert.Equal({"تسویه شد", public_objects.major.current_date_read("olampus"), "با چک"}, {v(0), v(1), v(2)})
            Assert.Equal("تسویه شد", l.Cyvoro.vamtotalrep.Rows(0)("vam_status"))
            ' The next loan settled opens its own record.
            ui.run_sql("INSERT INTO vam (num, customer_account_num, customer_name, vam_mablaq, aqsat_tedad, aqsat_mablaq, first_qest_mablaq, vam_status) VALUES (1002, 5001, 'علی رضایی', 100000, 1, 100000, 100000, 'تسویه نشده')",
                       "INSERT INTO aqsat (num, vam_number, serial, qest_amount) VALUES (20, 1002, 1, 100000)")
            l.Button2.PerformClick()
            ' Find returns the row index of loan 1002, and setting Position makes it the current
            ' list row.
            l.VamtotalrepBindingSource.Position = l.VamtotalrepBindingSource.Find("num", 1002)
            Dim shown As String = Nothing
            ui.answering(Of sd)(Sub(d) d.Close(),
                Sub() ui.answering(Of vam_status_change)(Sub(c)
                                                             ' TextBox2 shows the loan the dialog opened for;
                                                             ' Button2 closes without saving.
                                                             shown = c.TextBox2.Text
                                                             c.Button2.PerformClick()
                                                         End Sub, Sub() l.Button1.PerformClick()))
            Assert.Equal("1002", shown)
            ' A loan found by its number is still the one listed and chosen when its dialog closes.
            l.TextBox1.Text = "1002"
            ui.answering(Of vam_status_change)(Sub(c) c.Button2.PerformClick(), Sub() l.Button1.PerformClick())
            ' After the search and the dialog, the list still holds only loan 1002 and stays on
            ' it.
            Assert.Equal({"1", "1002"}, {l.Cyvoro.vamtotalrep.Rows.Count.ToString, l.NumLabel1.Text})
            l.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub an_overdue_instalment_shows_in_gh_aqsat_takhir_rep_and_its_warning_sms_reaches_the_gateway()
        Dim before As String = fund()
        Dim gateway As String = public_objects.major.pathh("\data\sms\gateway.txt")
        ' The gateway file's text is kept so the SMS this test sends is removed afterwards.
        Dim sent As String = ui.file_text(gateway)
        Try
            ' Three of twelve paid; the fourth, due 1403/04/10, is overdue.
            loan(3)
            ' A second loan like it, and a third that falls due years from now, listed after them.
            ui.run_sql("CREATE TEMP TABLE t AS SELECT * FROM vam", "UPDATE t SET num = 1002", "INSERT INTO vam SELECT * FROM t",
                       "UPDATE t SET num = 1003, first_saresid = '1499/01/10'", "INSERT INTO vam SELECT * FROM t")
            Dim r As gh_aqsat_takhir_rep = zaltatra.My.MyProject.Forms.gh_aqsat_takhir_rep
            r.Show()
            ' ComboBox1 index 0 with Button1 loads the loans.
            r.ComboBox1.SelectedIndex = 0
            r.Button1.PerformClick()
            ' Standing on the third row, the one not late, when the late ones are chosen.
            r.DataGridView2.CurrentCell = r.DataGridView2.Rows(2).Cells(0)
            ' The late filter drops the current row, loan 1003, and both the label and the grid
            ' must show the two late loans.
            r.rb_takhirdar.Checked = True
            Assert.Equal({"2", "2"}, {r.count_lbl.Text, r.DataGridView2.RowCount.ToString})
            ' Moving the cursor within the filtered grid must raise no box.
            Assert.Empty(ui.boxes_said(Sub() r.DataGridView2.CurrentCell = r.DataGridView2.Rows(1).Cells(0)))
            Dim late As DataRow = r.Cyvoro.gh_aqsat_takhir.Rows(0)
            ' Instalment 4 fell due on 1403/04/10.
            Assert.True(CInt(late("auto_count_dirkard")) > 0)
            Assert.Contains("1403/04/10", late("last_given_qest").ToString)
            ' 900,000 is left: 1,200,000 less three instalments of 100,000.
            Assert.Equal(900000.0, late("aqsat_mandeh_sum"))
            ' CheckBox1 sends to the table above; the SMS screen's send button writes to the
            ' gateway.
            r.CheckBox1.Checked = True
            ui.answering(Of olampus_ns.group_sending_program)(Sub(g) g.send_button.PerformClick(),
                                                              Sub() r.ارسالپیامکبهجدولبالاToolStripMenuItem.PerformClick())
            Dim lines() As String = IO.File.ReadAllLines(gateway)
            ' The last gateway line holds the member's mobile, a tab, then the late-instalment
            ' text.
            Assert.StartsWith("09120000001" & vbTab & "اقساط شما به تاخیر افتاده است", lines(lines.Length - 1))
            r.Close()
        Finally
            ui.put_back(gateway, sent)
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub an_instalment_received_late_carries_the_late_fee_of_its_loans_type()
        Dim before As String = fund()
        Try
            ' No instalment paid, so the next received is instalment 1, due 1403/01/10.
            loan(0)
            Dim l As vam_list_aqsat = zaltatra.My.MyProject.Forms.vam_list_aqsat
            l.Show()
            l.Button2.PerformClick()
            ' m_3_4_3 starts a new receipt dated 1403/01/22; the save notice is closed.
            ui.answering(Of save_dialoge)(Sub(d) d.Close(),
                Sub() ui.answering(Of vam_aqsat_naqd)(Sub(n)
                                                          n.m_3_4_3.PerformClick()
                                                          n.take_date_tb.Focus()
                                                          n.take_date_tb.Text = "1403/01/22"
                                                          n.save_butt.PerformClick()
                                                      End Sub, Sub() l.Button1.PerformClick()))
            ' 12 days after its due date, at the type's 5,000 a day.
            Dim a As DataRow = row("SELECT * FROM aqsat")
            Assert.Equal(1, a("serial"))
            Assert.Equal("1403/01/10", a("saresid_date"))
            Assert.Equal("1403/01/22", a("daryaft_date"))
            Assert.Equal(100000.0, a("qest_amount"))
            Assert.Equal(12, a("tedad_rooz_dirkard"))
            ' 1403/01/10 to 1403/01/22 is 12 days, and 12 × 5,000 from loan type 1001 gives
            ' 60,000.
            Assert.Equal(60000.0, a("mablaq_dirkard"))
            ' The receipt is filed under cash box 1, the current one.
            Assert.Equal(1, a("sandoq_num"))
            ' The loan list now counts one instalment received.
            Assert.Equal(1, l.Cyvoro.vamtotalrep.Rows(0)("aqsat_dar_count"))
            l.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub after_an_instalment_is_deleted_the_same_dialog_stores_a_new_one_and_an_edit()
        Dim before As String = fund()
        Try
            loan(2)
            Dim l As vam_list_aqsat = zaltatra.My.MyProject.Forms.vam_list_aqsat
            l.Show()
            l.Button2.PerformClick()
            ' Each save's notice answered on its own, as the same notice shows again at once.
            Dim save As Action(Of vam_aqsat_naqd) = Sub(n) ui.answering(Of save_dialoge)(Sub(d) d.Close(), Sub() n.save_butt.PerformClick())
            ' Instalment 2 deleted and saved, then a new one received and instalment 1 edited; the boxes answered Yes.
            Dim said As List(Of String) = ui.boxes_said(Sub() ui.answering(Of vam_aqsat_naqd)(Sub(n)
                                                          ' Instalment num 2 is chosen and deleted with
                                                          ' m_3_4_1; Yes confirms the deletion.
                                                          n.AqsatBindingSource.Position = n.AqsatBindingSource.Find("num", 2)
                                                          n.m_3_4_1.PerformClick()
                                                          save(n)
                                                          ' m_3_4_3 then receives a new instalment on
                                                          ' 1403/02/12, which takes serial 2, freed by the
                                                          ' deletion.
                                                          n.m_3_4_3.PerformClick()
                                                          n.take_date_tb.Focus()
                                                          n.take_date_tb.Text = "1403/02/12"
                                                          save(n)
                                                          ' m_3_4_2 edits instalment 1's description.
                                                          n.AqsatBindingSource.Position = n.AqsatBindingSource.Find("num", 1)
                                                          n.m_3_4_2.PerformClick()
                                                          n.TextBox1.Focus()
                                                          n.TextBox1.Text = "نقد"
                                                          save(n)
                                                      End Sub, Sub() l.Button1.PerformClick()), DialogResult.Yes)
            ' The deletion confirmation is the only box; the saves raise just their notices.
            Assert.Equal({"آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟"}, said)
            ' Two rows: instalment 1 and the new one, since the deleted row is gone.
            Assert.Equal(2, CInt(row("SELECT COUNT(*) FROM aqsat")(0)))
            Assert.Equal("1403/02/12", row("SELECT daryaft_date FROM aqsat WHERE serial = 2")(0))
            Assert.Equal("نقد", row("SELECT descc FROM aqsat WHERE num = 1")(0))
            l.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub a_request_withdrawn_in_vam_request_st_change_is_summed_as_withdrawn_in_gh_vam_request()
        Dim before As String = fund()
        Try
            Dim c As vam_request_st_change = zaltatra.My.MyProject.Forms.vam_request_st_change
            c.Show()
            ' Button1 loads the requests into the grid.
            c.Button1.PerformClick()
            ' The status cell's button (column 6) of the request's row.
            ui.answering(Of vam_request_st_list)(Sub(l)
                                                     l.ComboBox1.SelectedIndex = 2
                                                     l.Button1.PerformClick()
                                                 End Sub, Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c.DataGridView1, {New DataGridViewCellEventArgs(6, 0)}))
            ' Button3 saves the changed status.
            ui.answering(Of save_dialoge)(Sub(d) d.Close(), Sub() c.Button3.PerformClick())
            c.Close()
            Assert.Equal("انصراف داد", row("SELECT paid_status FROM vam_request")(0))

            Dim r As gh_vam_request = zaltatra.My.MyProject.Forms.gh_vam_request
            r.Show()
            ' Index 3 with a range over all of 1403 takes in the request dated 1403/01/05.
            r.ComboBox1.SelectedIndex = 3
            r.from_date.Text = "1403/01/01"
            r.to_date.Text = "1403/12/29"
            r.Button1.PerformClick()
            Assert.Equal(1, r.Cyvoro.vam_request.Rows.Count)
            ' The withdrawn sum is the request's 10,000,000, and nothing is counted under
            ' bed_sum_tb.
            Assert.Equal(10000000.0, CDbl(r.enserafi_tb.Value))
            Assert.Equal(0.0, CDbl(r.bed_sum_tb.Value))
            r.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub a_loan_type_defined_with_its_commission_and_late_fee_is_counted_with_its_loans_in_vam_type_rep_form()
        Dim before As String = fund()
        Try
            Dim t As vam_type_form = zaltatra.My.MyProject.Forms.vam_type_form
            t.Show()
            ' m_3_6_1_3 starts a new type; the box named sandoq_name holds the type's name here.
            t.m_3_6_1_3.PerformClick()
            t.sandoq_name.Text = "ضروری"
            t.karmozd_darsad_tb.Value = 2.0
            t.dirkard_tb.Value = 3000.0
            ui.answering(Of save_dialoge)(Sub(d) d.Close(), Sub() t.save_button.PerformClick())
            t.Close()
            ' The new type takes num 1002, after type 1001 from fund().
            Dim k As DataRow = row("SELECT * FROM vam_type WHERE num=1002")
            Assert.Equal("ضروری", k("vam_name"))
            Assert.Equal(2.0, k("karmozd_percent"))
            Assert.Equal(3000.0, k("dirkard_mablaq"))

            ' The loan is of type 1001 and dated 1402/12/10, inside the report's range.
            loan(0)
            Dim r As vam_type_rep_form = zaltatra.My.MyProject.Forms.vam_type_rep_form
            r.Show()
            r.from_date.Text = "1402/12/01"
            r.to_date.Text = "1402/12/29"
            r.Button1.PerformClick()
            ' Each type's num maps to its loan count and loan sum, joined by "/".
            Dim counts = r.Cyvoro.vam_type_rep.Rows.Cast(Of DataRow)().ToDictionary(Function(x) CInt(x("num")), Function(x) x("CountOfnum").ToString & "/" & x("sum_vam_mablaq").ToString)
            Assert.Equal("1/1200000", counts(1001))
            ' The new type is listed with no loans: 0/0.
            Assert.Equal("0/0", counts(1002))
            r.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub instalments_received_show_per_loan_of_a_member_with_the_balance_left_and_per_period_with_their_sum()
        Dim before As String = fund()
        Try
            ' Three paid, which leaves 900,000.
            loan(3)
            Dim l As aqsat_list_betafkik = zaltatra.My.MyProject.Forms.aqsat_list_betafkik
            l.Show()
            l.Button2.PerformClick()
            Dim balances As String() = Nothing, left As String = Nothing
            ' The instalment list may show more than once; only the first showing is read.
            ui.answering(Of vam_aqsat_list)(Sub(a)
                                                If balances IsNot Nothing Then Exit Sub
                                                balances = a.Cyvoro.aqsat.Rows.Cast(Of DataRow)().Select(Function(x) x("mandeh").ToString).ToArray()
                                                left = a.total_mandeh_bedehi.Text
                                            End Sub, Sub() l.Button4.PerformClick())
            ' The balance after each received instalment: 1,200,000 less 100,000, then less
            ' 200,000, then less 300,000.
            Assert.Equal({"1100000", "1000000", "900000"}, balances)
            ' The total shows with thousands separators.
            Assert.Equal("900,000", left)
            l.Close()

            ' Instalments 2 and 3 fell due, and were received, in months 2 and 3 of 1403.
            Dim r As gh_aqsat_total_rep = zaltatra.My.MyProject.Forms.gh_aqsat_total_rep
            r.Show()
            ' All cash boxes, over months 2 and 3 of 1403.
            r.all_sandoq_cb.Checked = True
            r.from_date.Text = "1403/02/01"
            r.to_date.Text = "1403/03/31"
            r.Button1.PerformClick()
            Assert.Equal(2, r.Cyvoro.gh_cu_aqsat_dayafti_pre.Rows.Count)
            ' Two instalments of 100,000 each, 200,000 in all.
            Assert.Equal(200000.0, CDbl(r.Cyvoro.gh_cu_aqsat_dayafti_pre.Compute("SUM(qest_daryafti_mablaq)", "")))
            r.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub each_item_of_mains_loans_menu_opens_its_screen_under_its_own_title()
        Dim before As String = fund()
        Dim m As New main()
        m.Show()
        Try
            ' Each item must make its own screen the active MDI child, titled with the item's
            ' text, before the next item is clicked.
            For Each item As ToolStripItem In m.loans_menu.DropDownItems
                item.PerformClick()
                Dim f As Form = m.ActiveMdiChild
                Assert.NotNull(f)
                Assert.Equal(item.Text, f.Text)
                f.Close()
            Next
            ' The count is checked after the loop, so a changed menu also fails the test.
            Assert.Equal(11, m.loans_menu.DropDownItems.Count)
        Finally
            m.Close()
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub receiving_an_instalment_of_a_loan_paid_from_another_cash_box_warns_before_anything_is_entered()
        Dim before As String = fund()
        Try
            loan(0)
            ' Cash box 2 becomes the current one, while the loan was paid from cash box 1.
            ui.run_sql("INSERT INTO sandoq (num, sandoq_name, first_cash) VALUES (2, 'صندوق شعبه', 0)")
            ui.cash_box_chosen(2, "صندوق شعبه")
            Dim l As vam_list_aqsat = zaltatra.My.MyProject.Forms.vam_list_aqsat
            l.Show()
            l.Button2.PerformClick()
            ' The warning shows while the screen loads: it is answered, then the screen closed.
            Dim warned As String = Nothing
            ' Before any text is captured, the first message box is matched and its text kept;
            ' after that only vam_aqsat_naqd is matched, so it is closed. If(warned, …) keeps the
            ' first text.
            ui.answering_where(Function(f) If(warned Is Nothing, ui.is_message_box(f), TypeOf f Is vam_aqsat_naqd),
                               Sub(f) warned = If(warned, ui.box_text(f)),
                               Sub() l.Button1.PerformClick())
            ' The warning names both cash boxes.
            Assert.Contains("صندوق: صندوق مرکزی", warned)
            Assert.Contains("صندوق: صندوق شعبه", warned)
            l.Close()
        Finally
            restore(before)
        End Try
    End Sub

    ' The loan desk with the member's request chosen, as a user picks it from the list.
    Private Shared Function desk() As vam_desk
        Dim d As vam_desk = zaltatra.My.MyProject.Forms.vam_desk
        d.Show()
        ' ComboBox2 holds column names alongside ComboBox1's captions, so this index picks the num
        ' column.
        d.ComboBox1.SelectedIndex = d.ComboBox2.FindStringExact("num")
        d.TextBox1.Text = "1001"
        ' Button5 searches for request 1001 and leaves it chosen.
        d.Button5.PerformClick()
        Return d
    End Function

    ' Grants the desk's request a loan of count instalments through the dialog the desk opens.
    Private Shared Function grant(ByVal d As vam_desk, ByVal count As Integer) As DataTable
        Dim schedule As DataTable = Nothing
        ' m_3_3_3 opens the loan dialog. The guard handles it showing again after the save. The
        ' schedule is copied before save_button, while qest_list is filled; the save notice is
        ' closed.
        ui.answering(Of save_dialoge)(Sub(s) s.Close(),
            Sub() ui.answering(Of vam)(Sub(v)
                                           If schedule IsNot Nothing Then Exit Sub
                                           v.aqsat_tedad_tb.Text = count.ToString
                                           schedule = v.qest_list.Copy()
                                           v.save_button.PerformClick()
                                       End Sub, Sub() d.m_3_3_3.PerformClick()))
        Return schedule
    End Function

    <Fact>
    Public Sub a_loan_granted_on_a_request_gives_the_instalments_of_its_type_marks_the_request_paid_and_shows_on_the_desk()
        Dim before As String = fund()
        Try
            Dim d As vam_desk = desk()
            Dim schedule As DataTable = grant(d, 12)
            ' 4% of 10,000,000 spread over 12 instalments: 833,333 + 33,333 each, the first takes the rest.
            Dim v As DataRow = row("SELECT * FROM vam")
            Assert.Equal(400000.0, v("karmozd_amount"))
            Assert.Equal(866666.0, v("aqsat_mablaq"))
            ' 10,000,000/12 is 833,333.33 and 400,000/12 is 33,333.33, so each instalment is
            ' 866,666. Twelve of these give 10,399,992, and the first takes the 8 left over:
            ' 866,674.
            Assert.Equal(866674.0, v("first_qest_mablaq"))
            Assert.Equal(12, v("aqsat_tedad"))
            Assert.Equal(1001, v("request_number"))
            Assert.Equal(1, v("sandoq_num"))
            Assert.Equal(12, schedule.Rows.Count)
            ' The schedule adds up to the loan plus its commission, 10,400,000.
            Assert.Equal(10400000.0, CDbl(schedule.Compute("SUM(qest_amount)", "")))
            ' The last due date is 11 steps of 30 days after the first.
            Assert.Equal(public_objects.next_qest_cal(v("first_saresid"), 30, 11), schedule.Rows(11)("saresid_date"))
            ' Granting the loan writes two records to sanad_table.
            Assert.Equal(2, CInt(row("SELECT COUNT(*) FROM sanad_table")(0)))
            Assert.Equal("پرداخت شد", row("SELECT paid_status FROM vam_request")(0))
            Assert.Equal(1, d.Cyvoro.vamtotalrep.Rows.Count)
            Assert.Equal("پرداخت شد", d.request_st_tb.Text)
            ' A * typed into a name search is searched as written: no request has it, and no error.
            d.ComboBox1.SelectedIndex = d.ComboBox2.FindStringExact("name")
            d.TextBox1.Text = "ع*ی"
            ' The count is 0, because "*" is matched as a character and no name contains it.
            Assert.Equal(0, d.Vam_requestBindingSource.Count)
            d.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub a_guarantor_picked_from_the_members_is_kept_with_the_desks_loan_with_the_pledge_its_rules_require()
        Dim before As String = fund()
        Dim rules_file As String = public_objects.major.pathh("\data\validator.ini")
        Dim rules As String = ui.file_text(rules_file)
        Try
            ui.run_sql("INSERT INTO info (num, f_name, l_name, fa_name, st_account, mobile) VALUES (5002, 'رضا', 'کریمی', 'حسن', 'باز', '09120000002')")
            ' Guarantors belong to the editions above the lowest: the state a passed licence check leaves.
            public_objects.khjhhjfz = "100"
            Dim d As vam_desk = desk()
            grant(d, 12)
            Dim done As Boolean = False
            Dim refused As String = Nothing
            ' The outer handler closes the save notices. The done guard runs the body only on
            ' vam_zamen's first showing.
            ui.answering(Of save_dialoge)(Sub(s) s.Close(),
                Sub() ui.answering(Of vam_zamen)(Sub(z)
                                                     If done Then Exit Sub
                                                     done = True
                                                     ' The fund asks every guarantor for a pledge (the cheque's number): F8 makes it required.
                                                     ui.answering(Of olampus_ns.validator_main)(Sub(v)
                                                                                                    ' Checking sanad_num in the rules dialog and saving
                                                                                                    ' makes the pledge number required for guarantors.
                                                                                                    v.columns_list.SetItemChecked(v.columns_list.Items.IndexOf("sanad_num"), True)
                                                                                                    v.save_button.PerformClick()
                                                                                                End Sub, Sub() z.ToolStripButton1.PerformClick())
                                                     ' The commitment form printed while the loan has no guarantor yet leaves no row behind.
                                                     reports_shown(Sub() z.فرمتعهدپرداختاقساطToolStripMenuItem.PerformClick())
                                                     ' The guarantor is picked from the member list:
                                                     ' Button2 lists members, Find positions on 5002, and
                                                     ' Button1 takes it.
                                                     z.new_butt.PerformClick()
                                                     ui.answering(Of customer_select_zamen)(Sub(c)
                                                                                                c.Button2.PerformClick()
                                                                                                c.CustomerlistBindingSource.Position = c.CustomerlistBindingSource.Find("num", 5002)
                                                                                                c.Button1.PerformClick()
                                                                                            End Sub, Sub() z.Button1.PerformClick())
                                                     ' The first save has no pledge number and is refused
                                                     ' with a box; the second has one and a cheque
                                                     ' amount, and stores the row.
                                                     refused = ui.boxes_said(Sub() z.save_butt.PerformClick()).FirstOrDefault()
                                                     z.txt_num_sanad.Text = "123456"
                                                     z.check_mablaq_tb.Value = 20000000.0
                                                     z.save_butt.PerformClick()
                                                 End Sub, Sub() d.m_3_3_4.PerformClick()))
            Assert.NotNull(refused)
            ' Exactly one row: the commitment print added none, and the refused save wrote
            ' nothing.
            Assert.Equal(1, CInt(row("SELECT COUNT(*) FROM vam_zamen")(0)))
            Dim g As DataRow = row("SELECT * FROM vam_zamen")
            ' id_sanad links the guarantor to the loan's num.
            Assert.Equal(CInt(row("SELECT num FROM vam")(0)), g("id_sanad"))
            Assert.Equal(5002, g("acc_num"))
            Assert.Equal("رضا", g("n_zamen"))
            Assert.Equal("کریمی", g("f_zamen"))
            ' The guarantor's mobile is copied from the member record into tel_m.
            Assert.Equal("09120000002", g("tel_m"))
            Assert.Equal("123456", g("sanad_num"))
            Assert.Equal(20000000.0, g("check_mablaq"))
            d.Close()
        Finally
            public_objects.khjhhjfz = ""
            ui.put_back(rules_file, rules)
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub a_guarantor_begun_and_left_unsaved_closes_its_dialog_gives_the_desk_back_and_opens_afresh_next_time()
        Dim before As String = fund()
        Try
            public_objects.khjhhjfz = "100"
            Dim d As vam_desk = desk()
            grant(d, 12)
            ' Closed with its new record's boxes empty, which Mono's validation refuses to write.
            ui.answering(Of vam_zamen)(Sub(z) z.new_butt.PerformClick(), Sub() d.m_3_3_4.PerformClick())
            ' The desk is enabled again once the unsaved dialog closes.
            Assert.True(d.Enabled)
            Dim saving As Boolean = True
            ' Reopened, the dialog starts with save disabled, not on the abandoned new record.
            ui.answering(Of vam_zamen)(Sub(z) saving = z.save_butt.Enabled, Sub() d.m_3_3_4.PerformClick())
            Assert.False(saving)
            ' Nothing was written for the abandoned guarantor.
            Assert.Equal(0, CInt(row("SELECT COUNT(*) FROM vam_zamen")(0)))
            d.Close()
        Finally
            public_objects.khjhhjfz = ""
            restore(before)
        End Try
    End Sub

    ' Runs job, closing each report window (the report renderers' stand-in) it shows; gives how many there were.
    Private Shared Function reports_shown(ByVal job As Action) As Integer
        Dim count As Integer = 0
        ' Forms are matched by type name; each one is counted, then closed by answering_where.
        ui.answering_where(Function(f) f.GetType().Name = "report_window", Sub(f) count += 1, job)
        Return count
    End Function

    <Fact>
    Public Sub the_instalment_booklet_of_a_granted_loan_has_a_slip_for_each_instalment_on_its_due_date()
        Dim before As String = fund()
        Try
            ' The prints belong to the editions above the lowest: the state a passed licence check leaves.
            public_objects.khjhhjfz = "100"
            Dim d As vam_desk = desk()
            grant(d, 12)
            Dim slips As DataTable = Nothing
            Dim shown As Integer = 0
            ui.answering(Of vam_paper_print)(Sub(p)
                                                 If slips IsNot Nothing Then Exit Sub
                                                 ' TabPage3 chooses the booklet print; Button2 prints
                                                 ' it.
                                                 p.TabControl1.SelectedTab = p.TabPage3
                                                 shown = reports_shown(Sub() p.Button2.PerformClick())
                                                 ' The form's vam table holds one slip per
                                                 ' instalment, with its amount and due date.
                                                 slips = p.Cyvoro.vam.Copy()
                                             End Sub, Sub() d.ToolStripMenuItem2.PerformClick())
            Assert.Equal(1, shown)
            Dim first As String = row("SELECT first_saresid FROM vam")(0)
            Assert.Equal(12, slips.Rows.Count)
            ' The first slip carries the 8 left over, and the last slip the plain 866,666.
            Assert.Equal(866674.0, slips.Rows(0)("aqsat_mablaq"))
            Assert.Equal(866666.0, slips.Rows(11)("aqsat_mablaq"))
            Assert.Equal(public_objects.next_qest_cal(first, 30, 11), slips.Rows(11)("first_saresid"))
            ' The loan's own prints: information, with guarantors, the commitment form, the delivery receipt.
            Assert.Equal(4, reports_shown(Sub()
                                              d.چاپاطلاعاتوامToolStripMenuItem.PerformClick()
                                              d.چاپاطلاعاتواموضامنینToolStripMenuItem.PerformClick()
                                              d.فرمتعهدپرداختاقساطToolStripMenuItem.PerformClick()
                                              d.برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem.PerformClick()
                                          End Sub))
            d.Close()
        Finally
            public_objects.khjhhjfz = ""
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub a_granted_loan_is_edited_through_the_desk_and_its_deletion_puts_the_request_back_to_waiting()
        Dim before As String = fund()
        Try
            Dim d As vam_desk = desk()
            grant(d, 12)
            Dim done As Boolean = False
            ui.answering(Of save_dialoge)(Sub(s) s.Close(),
                Sub() ui.answering(Of vam)(Sub(v)
                                               If done Then Exit Sub
                                               done = True
                                               ' With 10 instalments, 10,400,000/10 is exactly
                                               ' 1,040,000, so the first instalment equals the
                                               ' others.
                                               v.aqsat_tedad_tb.Text = "10"
                                               v.save_button.PerformClick()
                                           End Sub, Sub() d.m_3_3_2.PerformClick()))
            Dim l As DataRow = row("SELECT * FROM vam")
            Assert.Equal(10, l("aqsat_tedad"))
            Assert.Equal(1040000.0, l("aqsat_mablaq"))
            Assert.Equal(1040000.0, l("first_qest_mablaq"))
            ' Still two records: the edit replaces the loan's records instead of adding more.
            Assert.Equal(2, CInt(row("SELECT COUNT(*) FROM sanad_table")(0)))

            ' m_3_3_1 deletes the loan; its box is answered with OK.
            ui.answering(Of Form)(Sub(box) ui.click_button(box, "OK"), Sub() d.m_3_3_1.PerformClick())
            Assert.Equal(0, CInt(row("SELECT COUNT(*) FROM vam")(0)))
            ' Deleting the loan puts its request back to waiting.
            Assert.Equal("در انتظار", row("SELECT paid_status FROM vam_request")(0))
            Assert.Equal(0, d.Cyvoro.vamtotalrep.Rows.Count)
            d.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub a_request_with_a_loan_paid_on_it_is_not_deleted_and_one_without_is()
        Dim before As String = fund()
        Try
            loan(0)
            Dim f As vam_request = zaltatra.My.MyProject.Forms.vam_request
            f.Show()
            ' m_3_1_1 deletes the request; Yes confirms. The save is refused because loan 1001 was
            ' paid on this request, and cancel drops the deletion.
            ui.answering(Of Form)(Sub(box) ui.click_button(box, "Yes"), Sub() f.m_3_1_1.PerformClick())
            Assert.Contains("وام پرداخت شده", ui.boxes_said(Sub() f.save_button.PerformClick()).FirstOrDefault())
            f.cancel_button.PerformClick()
            Assert.Equal(1, CInt(row("SELECT COUNT(*) FROM vam_request")(0)))

            ' With no loan on it, the same deletion now saves.
            ui.run_sql("DELETE FROM vam")
            ui.answering(Of Form)(Sub(box) ui.click_button(box, "Yes"), Sub() f.m_3_1_1.PerformClick())
            ui.answering(Of save_dialoge)(Sub(d) d.Close(), Sub() f.save_button.PerformClick())
            Assert.Equal(0, CInt(row("SELECT COUNT(*) FROM vam_request")(0)))
            f.Close()
        Finally
            restore(before)
        End Try
    End Sub
End Class
