' The customers' jobs through their screens as main's menu opens them.
Public Class customers_tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on the "main" database that
    ''' ui.fresh_db rebuilds.
    ''' </summary>
    Public Sub New()
        ui.fresh_db("main")
    End Sub

    ''' <summary>
    ''' Runs after each test. It closes main and everything it opened, then rebuilds the database so
    ''' rows written by one test never reach the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        zaltatra.My.MyProject.Forms.main.Close()
        ' Setting a My.Forms default instance to Nothing makes the next read build a new main.
        ' opened therefore never reuses the menus or MDI children of an earlier test.
        zaltatra.My.MyProject.Forms.main = Nothing
        ui.fresh_db("main")
    End Sub

    ' Clicks the item of main's members menu and gives the screen it opened.
    Private Shared Function opened(Of T As Form)(ByVal caption As String) As T
        ' main must be shown before its menu is clicked, so that the screens the item opens land
        ' in its MdiChildren.
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        ui.click_item(m.customers_menu, caption)
        ' Single fails the test when the item opened no screen of type T, or more than one.
        Return m.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Runs the query on its own connection and returns column 0 of each row as Int32, in reader
    ''' order. No rows gives an empty list. Callers compare the result to arrays, so the order
    ''' matters when several rows come back.
    ''' </summary>
    Private Shared Function sql_ints(ByVal text As String) As List(Of Integer)
        Dim all As New List(Of Integer)
        Using c As Odbc.OdbcConnection = public_objects.db_connection(zaltatra.My.MySettings.Default.mainConnectionString)
            c.Open()
            Using r As Odbc.OdbcDataReader = New Odbc.OdbcCommand(text, c).ExecuteReader()
                While r.Read()
                    all.Add(r.GetInt32(0))
                End While
            End Using
        End Using
        Return all
    End Function

    Private Shared Sub saved(ByVal save As ToolStripButton)
        ' Presses save with ui.answering set to meet a save_dialoge. The answer it gives changes
        ' nothing in the dialog.
        ui.answering(Of save_dialoge)(Sub(d) Return, Sub() save.PerformClick())
    End Sub

    <Fact>
    Public Sub a_group_is_saved_with_its_account_type()
        Dim f As customer_group_register = opened(Of customer_group_register)("تعریف گروه ")
        f.new_butt.PerformClick()
        f.Acc_typeComboBox.SelectedIndex = 1
        f.TextBox2.Text = "کارمندان"
        saved(f.save_butt)
        Dim dt As New fenbetor_givetake.group_registerDataTable
        Call New fenbetor_givetakeTableAdapters.group_registerTableAdapter().Fill(dt)
        ' The new group is looked up at num 1002, one past group 1001, which other tests treat as
        ' present.
        Dim g As fenbetor_givetake.group_registerRow = dt.FindBynum(1002)
        ' acc_type_code is expected to equal the group's own number, 1002.
        Assert.Equal({"کارمندان", "سهام", "1002"}, {g.name_group, g.acc_type, g.acc_type_code.ToString})
    End Sub

    <Fact>
    Public Sub groups_looked_through_are_not_logged_as_edited_by_the_next_save()
        ' With 1001 and 1002 present the grid has two rows. The next two lines can then select row
        ' 1 and go back to row 0 without editing anything.
        ui.run_sql("INSERT INTO group_register (num, name_group, darsad_karmozd) VALUES (1002, 'کارمندان', 2)")
        Dim f As customer_group_register = opened(Of customer_group_register)("تعریف گروه ")
        f.Group_registerDataGridView.CurrentCell = f.Group_registerDataGridView.Rows(1).Cells(0)
        f.Group_registerDataGridView.CurrentCell = f.Group_registerDataGridView.Rows(0).Cells(0)
        f.new_butt.PerformClick()
        f.TextBox2.Text = "بازنشستگان"
        saved(f.save_butt)
        ' Only the new group's key, 1003, may be logged. A 1001 or 1002 here would mean that
        ' merely selecting a row counted as an edit.
        Assert.Equal({1003}, sql_ints("SELECT CAST(key_value AS INTEGER) FROM change_log"))
    End Sub

    <Fact>
    Public Sub a_group_with_members_is_not_deleted()
        ' INSERT OR REPLACE makes group 1001 present either way, and the info row gives it a
        ' member.
        ui.run_sql("INSERT OR REPLACE INTO group_register (num, name_group) VALUES (1001, 'عمومی')")
        ui.run_sql("INSERT INTO info (num, l_name, group_code) VALUES (1, 'احمدی', 1001)")
        Dim f As customer_group_register = opened(Of customer_group_register)("تعریف گروه ")
        ' Any form that appears during delete is answered Yes, confirming it.
        ui.answering(Of Form)(Sub(m) m.DialogResult = DialogResult.Yes, Sub() f.delete_butt.PerformClick())
        Dim told As String = ""
        ' Only the type name of the form that appears on save is kept. A plain message box is
        ' expected.
        ui.answering(Of Form)(Sub(m) told = m.GetType().Name, Sub() f.save_butt.PerformClick())
        Assert.Equal("MessageBoxForm", told)
        ' Group 1001 is still the only row, so the refused delete changed nothing.
        Assert.Equal({1001}, sql_ints("SELECT num FROM group_register"))
    End Sub

    <Fact>
    Public Sub a_member_opened_in_a_group_is_found_again_by_search()
        ui.run_sql("INSERT OR REPLACE INTO group_register (num, name_group) VALUES (1001, 'عمومی')")
        public_objects.khjhhjfz = "12" ' what a passed master.hle leaves: the search is in the edition
        ' Finally resets khjhhjfz to an empty string so this value never reaches a later test.
        Try
            Dim list As customer_group_list = opened(Of customer_group_list)("افتتاح حساب مشتری ها - انتخاب گروه")
            list.Button1.PerformClick()
            ' The register opens as a sibling of the list, so it is found among the children of
            ' the list's MDI parent.
            Dim f As customer_register = list.MdiParent.MdiChildren.OfType(Of customer_register)().Single()
            f.m_1_1_3.PerformClick()
            f.F_nameTextBox.Text = "علی"
            f.L_nameTextBox.Text = "احمدی"
            saved(f.save_butt)
            f.m_1_1_3.PerformClick()
            f.F_nameTextBox.Text = "رضا"
            f.L_nameTextBox.Text = "رضایی"
            saved(f.save_butt)
            Assert.Equal("2", list.sum_lbl.Text)
            Assert.True(f.search_butt.Enabled)
            ui.answering(Of customer_search_sub)(Sub(s)
                                                     ' The position of "l_name" in ComboBox2, which holds
                                                     ' the column names, is set on ComboBox1. The two
                                                     ' combos must therefore list their items in the same
                                                     ' order.
                                                     s.ComboBox1.SelectedIndex = s.ComboBox2.Items.IndexOf("l_name")
                                                     s.TextBox1.Text = "احمدی"
                                                     s.Button1.PerformClick()
                                                 End Sub, Sub() f.search_butt.PerformClick())
            ' After the search, the register's table holds only the member whose last name
            ' matched.
            Assert.Equal({"احمدی"}, f.Cyvoro.info.Select().Select(Function(r) CStr(r("l_name"))))
            ' Both members were stored under 1001, the group the list had open.
            Assert.Equal({1001, 1001}, sql_ints("SELECT group_code FROM info"))
        Finally
            public_objects.khjhhjfz = ""
        End Try
    End Sub

    <Fact>
    Public Sub a_member_entered_after_another_keeps_the_sex_and_job_shown()
        Dim list As customer_group_list = opened(Of customer_group_list)("افتتاح حساب مشتری ها - انتخاب گروه")
        list.Button1.PerformClick()
        Dim f As customer_register = list.MdiParent.MdiChildren.OfType(Of customer_register)().Single()
        For Each name As String In {"احمدی", "رضایی"}
            f.m_1_1_3.PerformClick()
            f.ComboBox2.SelectedIndex = 2
            f.L_nameTextBox.Text = name
            saved(f.save_butt)
        Next
        ' The test never sets sex, so "مرد" is the value the screen shows unchanged. The job is
        ' item 2 of ComboBox2.
        Dim shown As String = "مرد," & f.ComboBox2.Items(2).ToString
        ' group_concat joins both rows' "sex,job" pairs with ";". The second member must therefore
        ' have kept the first member's values.
        Assert.Equal(shown & ";" & shown, ui.sql_value("SELECT group_concat(sex || ',' || job, ';') FROM info"))
    End Sub

    <Fact>
    Public Sub without_a_passed_licence_check_a_new_member_beyond_the_lowest_editions_100_is_refused()
        ui.run_sql("INSERT OR REPLACE INTO group_register (num, name_group) VALUES (1001, 'عمومی')")
        ' The recursive CTE counts k from 1 to 100, giving exactly 100 members numbered 1 to 100
        ' in group 1001.
        ui.run_sql("WITH RECURSIVE n(k) AS (SELECT 1 UNION ALL SELECT k + 1 FROM n WHERE k < 100) INSERT INTO info (num, l_name, group_code) SELECT k, 'عضو', 1001 FROM n")
        Dim list As customer_group_list = opened(Of customer_group_list)("افتتاح حساب مشتری ها - انتخاب گروه")
        list.Button1.PerformClick()
        Dim f As customer_register = list.MdiParent.MdiChildren.OfType(Of customer_register)().Single()
        Dim told As Boolean = False
        ' told records whether the form raised by pressing new has an empty title.
        ui.answering(Of Form)(Sub(m) told = (m.Text = ""), Sub() f.m_1_1_3.PerformClick())
        Assert.True(told)
        ' Save stays disabled and the table keeps 100 rows, so the refused member was never added.
        Assert.False(f.save_butt.Enabled)
        Assert.Equal(100, f.Cyvoro.info.Rows.Count)
    End Sub

    <Fact>
    Public Sub the_group_picker_shows_its_member_counts_over_its_lines()
        ' One open and one closed account. The closed status ends with a space, as the
        ' close-account test finds it stored.
        ui.run_sql("INSERT INTO info (num, l_name, group_code, st_account) VALUES (1, 'احمدی', 1001, 'حساب باز')",
                   "INSERT INTO info (num, l_name, group_code, st_account) VALUES (2, 'رضایی', 1001, 'حساب بسته ')")
        ' Built directly instead of through the menu. ShowDialog does not dispose the form, so it
        ' is disposed by hand afterwards.
        Dim f As New group_select
        Dim seen As New List(Of String)
        ui.answering(Of group_select)(Sub(d)
                                          For Each l As Label In {d.total_count_Label2, d.acceptable_Label2, d.none_acceptable_Label7}
                                              ' GetChildAtPoint works in the parent's coordinates,
                                              ' the same ones as Left and Top, and here it tests
                                              ' the label's centre. If another control covers that
                                              ' point, its name is recorded instead of the label's
                                              ' text and the comparison fails.
                                              Dim top As Control = l.Parent.GetChildAtPoint(New Point(l.Left + l.Width \ 2, l.Top + l.Height \ 2))
                                              seen.Add(If(top Is l, l.Text, top.Name))
                                          Next
                                      End Sub, Sub() f.ShowDialog())
        f.Dispose()
        Assert.Equal({"2", "1", "1"}, seen)
    End Sub

    <Fact>
    Public Sub members_searched_by_last_name_go_to_the_list_print()
        ui.run_sql("INSERT INTO info (num, f_name, l_name, group_code) VALUES (1, 'علی', 'احمدی', 1001)")
        ui.run_sql("INSERT INTO info (num, f_name, l_name, group_code) VALUES (2, 'رضا', 'رضایی', 1001)")
        Dim f As search_print_customer = opened(Of search_print_customer)("جستجو و چاپ لیست مشخصات اعضا")
        f.ComboBox1.SelectedIndex = f.ComboBox2.Items.IndexOf("l_name")
        ' "رضا" is only the start of member 2's last name and does not occur in member 1's. One
        ' row comes back only if the search matches part of a name.
        f.TextBox1.Text = "رضا"
        f.Button1.PerformClick()
        Dim printed As List(Of String()) = Nothing
        ' Column 0 of each row handed to the print dialog is the member number.
        ui.answering(Of olampus_ns.print_select)(Sub(p) printed = p.print_rows(), Sub() f.Button4.PerformClick())
        Assert.Equal({"2"}, printed.Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub the_print_buttons_right_button_opens_the_member_cards_and_custom_reports_of_both_member_lists()
        ui.run_sql("INSERT INTO info (num, f_name, l_name, group_code) VALUES (1, 'علی', 'احمدی', 1001)")
        Dim s As search_print_customer = opened(Of search_print_customer)("جستجو و چاپ لیست مشخصات اعضا")
        Dim b As customer_bdate_sendsms = opened(Of customer_bdate_sendsms)("ارسال پیامک به متولدین امروز")
        Dim printed As New List(Of String)
        For Each f As Tuple(Of Button, Button, ContextMenuStrip) In {Tuple.Create(s.Button3, s.Button4, s.print_strip), Tuple.Create(b.Button3, b.Button4, b.print_strip)}
            f.Item1.PerformClick()
            ' PerformClick gives only a left click. The protected OnMouseUp is invoked by
            ' reflection with the right button at (5, 5) to raise the strip.
            GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Item2, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)})
            Assert.True(f.Item3.Visible)
            ' The middle entry has empty text and sits between the two commands.
            Assert.Equal({"چاپ کارت اعضاء", "", "گزارش های دلخواه"}, f.Item3.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
            ' The third entry should open a print_select, and its title is recorded. Both lists
            ' are expected to give the same title.
            ui.answering(Of olampus_ns.print_select)(Sub(p) printed.Add(p.title), Sub() f.Item3.Items(2).PerformClick())
        Next
        Assert.Equal({"مشخصات اعضاء", "مشخصات اعضاء"}, printed)
    End Sub

    <Fact>
    Public Sub the_group_sms_of_the_member_list_sends_the_message_written_in_its_box()
        ui.run_sql("INSERT INTO info (num, f_name, l_name, mobile, group_code, group_name) VALUES (5, 'علی', 'احمدی', '09120000005', 1001, 'عمومی')")
        ' Both files are read first and put back in Finally. The deleted gateway and the rewritten
        ' company name therefore do not outlast the test.
        Dim gateway As String = public_objects.major.pathh("\data\sms\gateway.txt"), ini As String = public_objects.major.pathh("\data\setting.ini")
        Dim sent As String = ui.file_text(gateway), settings As String = ui.file_text(ini)
        Try
            IO.File.Delete(gateway)
            Call New olampus_ns.ini_reader.IniReader(ini).Write("olampus", "company_name", "صندوق امید") ' the fund's name, as olampus_ns.setting keeps it
            Dim f As search_print_customer = opened(Of search_print_customer)("جستجو و چاپ لیست مشخصات اعضا")
            f.Button3.PerformClick()
            Dim shown As String = Nothing
            ui.answering(Of olampus_ns.group_sending_program)(Sub(g)
                                                                  shown = g.text_box.Text
                                                                  ' The box starts with a space, a line break and the
                                                                  ' company name. After the leading space is dropped,
                                                                  ' the test's text goes in front of the line break
                                                                  ' and the name.
                                                                  g.text_box.Text = "جلسه ماهانه" & shown.TrimStart(" "c)
                                                                  g.send_button.PerformClick()
                                                              End Sub, Sub() f.ارسالپیامکبهجدولبالاToolStripMenuItem.PerformClick())
            Assert.Equal(" " & vbCrLf & "صندوق امید", shown)
            ' The one member with a mobile gives one line: the number, a tab, then the message
            ' with its line break written as the two characters \n.
            Assert.Equal({"09120000005" & vbTab & "جلسه ماهانه\nصندوق امید"}, IO.File.ReadAllLines(gateway))
        Finally
            ui.put_back(gateway, sent)
            ui.put_back(ini, settings)
        End Try
    End Sub

    <Fact>
    Public Sub the_members_list_prints_after_a_passed_licence_check_and_is_refused_without_one()
        ui.run_sql("INSERT INTO info (num, f_name, l_name, group_code) VALUES (1, 'علی', 'احمدی', 1001)")
        Dim f As search_print_customer = opened(Of search_print_customer)("جستجو و چاپ لیست مشخصات اعضا")
        f.Button3.PerformClick()
        Dim said As New List(Of String)
        Try
            ' The passed value runs first, so its message comes first in said.
            For Each passed As String In {"12", ""} ' "12": what a passed master.hle leaves
                public_objects.khjhhjfz = passed
                ' ui.boxes_said collects every box text that the print dialog's own print button
                ' raises.
                ui.answering(Of olampus_ns.print_select)(Sub(p) said.AddRange(ui.boxes_said(Sub() p.print_button.PerformClick())), Sub() f.Button4.PerformClick())
            Next
        Finally
            public_objects.khjhhjfz = ""
        End Try
        ' Mono has no printer: a print let through stops at the printer.
        Assert.Equal({"کاربر گرامی: چاپگری نصب نشده است", "کاربر گرامی: چاپ در این نسخه از برنامه امکان پذیر نیست"}, said)
    End Sub

    <Fact>
    Public Sub an_account_close_is_refused_while_its_date_reason_or_status_is_empty_and_saved_with_them()
        ui.run_sql("INSERT INTO info (num, f_name, l_name, group_code, st_account) VALUES (7, 'علی', 'احمدی', 1001, 'حساب باز')")
        ' A 3,000,000 loan in 3 instalments of 1,000,000, with one 1,000,000 instalment paid,
        ' leaves 3,000,000 − 1,000,000 = 2,000,000 unpaid.
        ui.run_sql("INSERT INTO vam (num, customer_account_num, vam_mablaq, aqsat_tedad, aqsat_mablaq, first_qest_mablaq, varizi_vam_mablaq, karmozd_take_type_code) VALUES (1, 7, 3000000, 3, 1000000, 1000000, 0, 1)")
        ui.run_sql("INSERT INTO aqsat (num, vam_number, qest_amount) VALUES (1, 1, 1000000)")
        Dim list As close_acc_customer_list = opened(Of close_acc_customer_list)("بستن حساب مشتریان")
        list.Button2.PerformClick()
        Dim shown As String() = Nothing, refused As New List(Of String), warned As List(Of String) = Nothing
        ui.answering(Of close_account)(
            Sub(c)
                shown = {c.account_balance_tb.Text, c.vam_sum_tb.Text, c.aqsat_remain_sum_tb.Text}
                c.MaskedTextBox1.Text = ""
                c.txt_ellat1.Text = ""
                ' Date, reason and status are all emptied, so the first save should list three
                ' problems, one for each.
                c.Com_stt_acc.SelectedIndex = -1
                ui.answering(Of validation_result)(Sub(v) refused.AddRange(v.ListBox1.Items.Cast(Of String)()), Sub() c.save_butt.PerformClick())
                c.MaskedTextBox1.Text = "1405/02/03"
                ' Index 1 is the status expected in the database as "حساب بسته ", trailing space
                ' included.
                c.Com_stt_acc.SelectedIndex = 1
                c.txt_ellat1.Text = "انصراف از عضویت"
                warned = ui.boxes_said(Sub() saved(c.save_butt))
            End Sub, Sub() list.Button1.PerformClick())
        Assert.Equal({"0", "3000000", "2000000"}, shown)
        ' Balance 0 but 2,000,000 of instalments unpaid: the save warns of them, then goes on.
        Assert.Equal({"کاربر گرامی : " & vbCrLf & "موجودی این حساب: 0 ریال " & vbCrLf & "جمع اقساط مانده: 2,000,000ریال می باشد."}, warned)
        Assert.Equal(3, refused.Count)
        ' GetData reads afresh from the database, where member 7 is the only row.
        Dim row As cyvoro.infoRow = New cyvoroTableAdapters.infoTableAdapter().GetData()(0)
        Assert.Equal({"حساب بسته ", "انصراف از عضویت", "1405/02/03"}, {row.st_account, row.ellat_close_acc, row.date_close})
        Assert.Equal("حساب بسته ", list.b_stt_acc.Text)
    End Sub

    <Fact>
    Public Sub the_birthday_list_holds_the_member_born_today_and_the_gateway_gets_the_message()
        Dim pc As New Globalization.PersianCalendar
        ' The year is fixed and the month and day are today's in the Persian calendar, so a match
        ' rests on month and day. For example, with Persian month 5, day 12, b_date is
        ' "1370/05/12".
        Dim today As String = String.Format("1370/{0:00}/{1:00}", pc.GetMonth(Now), pc.GetDayOfMonth(Now))
        ui.run_sql("INSERT INTO info (num, f_name, l_name, mobile, group_code, b_date) VALUES (3, 'مریم', 'کریمی', '09120000003', 1001, '" & today & "')")
        ui.run_sql("INSERT INTO info (num, f_name, l_name, mobile, group_code, b_date) VALUES (4, 'رضا', 'رضایی', '09120000004', 1001, '1370/01/01')")
        Dim gateway As String = public_objects.major.pathh("\data\sms\gateway.txt")
        ' Only a file left from an earlier run is deleted, so the text read later comes from this
        ' send.
        If IO.File.Exists(gateway) Then IO.File.Delete(gateway)
        Dim f As customer_bdate_sendsms = opened(Of customer_bdate_sendsms)("ارسال پیامک به متولدین امروز")
        ' Button5 fills the screen with today's birthdays, here only member 3.
        f.Button5.PerformClick()
        Assert.Equal({3}, f.Cyvoro.info.Rows.Cast(Of cyvoro.infoRow)().Select(Function(r) r.num))
        ui.answering(Of olampus_ns.group_sending_program)(Sub(g) g.send_button.PerformClick(), Sub() f.ارسالپیامکبهجدولبالاToolStripMenuItem.PerformClick())
        Assert.StartsWith("09120000003" & vbTab & "تولدتان مبارک\n", IO.File.ReadAllText(gateway))
        ' The selected row's own SMS carries the same birthday greeting.
        f.ارسالپیامکبهردیفانتخابیToolStripMenuItem.PerformClick()
        ' The single-row sender is not an MDI child, so it is found among the application's open
        ' forms.
        Dim one As olampus_ns.unit_sms_sender = Application.OpenForms.OfType(Of olampus_ns.unit_sms_sender)().Single()
        one.Close()
        ' The mobile box is expected without the leading 0, and the greeting is the first line of
        ' the text box.
        Assert.Equal({"9120000003", "تولدتان مبارک"}, {one.mobile_box.Text, one.text_box.Lines(0)})
    End Sub
End Class
