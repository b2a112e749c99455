' The cheque-printing module's jobs, through the screens as main's cheque menu opens them.
Public Class cheque_tests

    ''' <summary>
    ''' forms is My.Forms, whose properties create a default form on first access and a new one
    ''' after the old one is disposed. info_PR is the connection string that the SQL below is run
    ''' on.
    ''' </summary>
    Private Shared ReadOnly forms As zaltatra.My.MyProject.MyForms = zaltatra.My.MyProject.Forms
    Private Shared ReadOnly info_PR As String = zaltatra.My.MySettings.Default.info_PRConnectionString

    ' Shows main and clicks the n-th item of its cheque menu.
    Private Shared Sub open_from_main(ByVal n As Integer)
        ' n counts every entry of the cheque menu's DropDownItems in order, separators included,
        ' so the indexes the tests use (0, 1, 2, 3, 7) depend on the menu's layout.
        forms.main.Show()
        forms.main.cheque_menu.DropDownItems(n).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Sub close_all()
        ' The forms are copied into a list first, because disposing a form takes it out of
        ' Application.OpenForms and changing that collection while looping over it throws.
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            f.Dispose()
        Next
        ' Setting My.Forms.main to Nothing drops the default instance, so the next open_from_main
        ' shows a new main.
        forms.main = Nothing
    End Sub

    <Fact>
    Public Sub a_cheque_written_on_a_leaf_of_a_book_marks_the_leaf_issued_and_shows_its_amount_in_words()
        ui.fresh_db("info_PR")
        Try
            ' Bank 1 is the bank that the cheque book and the cheque below refer to by code.
            ui.run_sql_on(info_PR, "INSERT INTO bank_info (num, bank_name, shobe, account_number, first_mojoodi, owner_name) VALUES (1, 'ملی', 'مرکزی', '4455', 0, 'صندوق')")
            open_from_main(1)
            ' The answer to the daste_cheque dialog makes a book of leaves 101 to 110 and saves
            ' it.
            ui.answering(Of daste_cheque)(Sub(f)
                                              f.new_button.PerformClick()
                                              f.from_tb.Text = "101"
                                              f.to_tb.Text = "110"
                                              f.save_button.PerformClick()
                                          End Sub, Sub() forms.cheque_info.Button1.PerformClick())

            open_from_main(0)
            Dim ip As info_print = forms.info_print
            ip.new_butt.PerformClick()
            ip.Bank_codeTextBox.Text = "1"
            ip.TextBox7.Text = "105"
            ip.date_box.Text = "1403/05/20"
            ip.PriceTextBox.Value = 2500000
            ' The words field must be Adad's text for 2500000 followed by " ریال " with a trailing
            ' space. The Contains check on میلیون holds apart from Adad, since the amount is in
            ' the millions.
            Assert.Equal(public_objects.major.Adad(2500000) & " ریال ", ip.TextBox2.Text)
            Assert.Contains("میلیون", ip.TextBox2.Text)
            ' The save dialog's handler sets nothing on it.
            ui.answering(Of save_dialoge)(Sub(f) Return, Sub() ip.save_butt.PerformClick())

            Dim leaves As New cyvoro2
            ' 1001 is the book code passed to FillBy_check_code; leaves 101 to 110 inclusive make
            ' ten rows.
            Call New cyvoro2TableAdapters.check_st_listTableAdapter().FillBy_check_code(leaves.check_st_list, 1001)
            Assert.Equal(10, leaves.check_st_list.Count)
            For Each leaf As DataRow In leaves.check_st_list.Rows
                ' Only leaf 105, the one the cheque used, is issued; every other leaf must stay
                ' not issued.
                Assert.Equal(If(CInt(leaf("paper_num")) = 105, "صادر شده", "صادر نشده"), leaf("statuss"))
            Next
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    ' A delete in info_print waits for save: cancel brings the cheque back, save removes it.
    <Fact>
    Public Sub a_cheque_deleted_in_info_print_comes_back_on_cancel_and_is_gone_on_save()
        ui.fresh_db("info_PR")
        Try
            ui.run_sql_on(info_PR, "INSERT INTO info (num, check_date, price, bank_code, cheq_num) VALUES (1001, '1403/05/20', 1200000, 1, '105')")
            open_from_main(0)
            Dim ip As info_print = forms.info_print
            ip.SimpleButton3.PerformClick()
            ' Answering Yes confirms the delete, and the row then waits for save or cancel, as the
            ' enabled cancel_butt shows.
            ui.answering(Of Form)(Sub(m) m.DialogResult = DialogResult.Yes, Sub() ip.delete_butt.PerformClick())
            Assert.True(ip.cancel_butt.Enabled)
            ip.cancel_butt.PerformClick()
            ' After cancel, the form's own dataset holds the cheque again.
            Assert.Equal(1, ip.Cyvoro2.info.Rows.Count)
            ui.answering(Of Form)(Sub(m) m.DialogResult = DialogResult.Yes, Sub() ip.delete_butt.PerformClick())
            Assert.True(ip.save_butt.Enabled)
            ui.answering(Of save_dialoge)(Sub(f) Return, Sub() ip.save_butt.PerformClick())
            Dim back As New cyvoro2
            ' A fresh adapter reads the table back, so zero rows shows that the delete reached the
            ' database and not only the form's dataset.
            Call New cyvoro2TableAdapters.infoTableAdapter().Fill(back.info)
            Assert.Equal(0, back.info.Count)
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub a_new_cheque_book_left_unsaved_closes_and_leaves_main_usable()
        ui.fresh_db("info_PR")
        Try
            ui.run_sql_on(info_PR, "INSERT INTO bank_info (num, bank_name) VALUES (1, 'ملی')")
            open_from_main(1)
            ' The answer presses new and returns without filling or saving the book; main must
            ' still be enabled afterwards.
            ui.answering(Of daste_cheque)(Sub(f) f.new_button.PerformClick(), Sub() forms.cheque_info.Button1.PerformClick())
            Assert.True(forms.main.Enabled)
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub a_layout_field_moved_in_cheque_setting_is_where_preview_form_draws_it()
        ui.fresh_db("info_PR")
        Try
            ui.run_sql_on(info_PR, "INSERT INTO info (num, check_date, price, dar_vaghe, bank_code, cheq_num) VALUES (1001, '1403/05/20', 1200000, 'علی رضایی', 1, '105')")
            open_from_main(0)
            forms.info_print.SimpleButton3.PerformClick()
            forms.info_print.print_button.PerformClick()
            ' IndexOf gives -1 when the key isn't in cheque_keys, so the layout key must be
            ' spelled exactly as the form holds it.
            forms.print_selection.cheque_list.SelectedIndex = Array.IndexOf(forms.print_selection.cheque_keys, "melli1")
            ' The price field of the chosen layout is moved to (333, 77) and underlined. The
            ' nested answer handles the save dialog that save_butt opens inside cheque_setting.
            ui.answering(Of cheque_setting)(Sub(f)
                                                f.price_adad.Location = New Point(333, 77)
                                                f.price_adad.Font = New Font(f.price_adad.Font, FontStyle.Underline)
                                                ui.answering(Of save_dialoge)(Sub(d) Return, Sub() f.save_butt.PerformClick())
                                            End Sub, Sub() forms.print_selection.new_cheq_butt.PerformClick())

            forms.print_selection.preview_butt.PerformClick()
            Assert.True(forms.preview_form.Visible)
            Assert.Equal(New Point(333, 77), cp.mablaq_adad.Location)
            Assert.Equal(FontStyle.Underline, cp.mablaq_adad.Font.Style)
            Assert.Equal(1, cp.Pages.Count)
            ' Worked example: the print row for the 1200000 cheque holds Adad(1200000) followed by
            ' " ریال تمام", unlike the " ریال " text of info_print's own field.
            Assert.Equal(public_objects.major.Adad(1200000) & " ریال تمام", forms.info_print.Cyvoro3.info_print(0).mablaq_rial_horoof)
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub a_cheque_prints_the_account_of_its_own_bank_not_of_the_bank_picked_last()
        ' The ini file's text is read before anything runs and handed to put_back in Finally,
        ' after fresh_db.
        Dim ini As String = public_objects.major.pathh("\data\setting.ini")
        Dim before As String = ui.file_text(ini)
        ui.fresh_db("info_PR")
        Try
            ' Bank 1 (ملت, 1234567) owns cheque 1001; bank 2 (صادرات, 7654321) is the one picked
            ' later.
            ui.run_sql_on(info_PR, "INSERT INTO bank_info (num, bank_name, account_number, owner_name) VALUES (1, 'ملت', '1234567', 'صندوق'), (2, 'صادرات', '7654321', 'صندوق')",
                          "INSERT INTO info (num, check_date, price, bank_code, cheq_num) VALUES (1001, '1403/05/20', 1200000, 1, '105')")
            open_from_main(0)
            Dim ip As info_print = forms.info_print
            ip.SimpleButton3.PerformClick()
            ip.new_butt.PerformClick()
            ui.answering(Of bank_list_select)(Sub(f)
                                                  f.Bank_infoBindingSource.Position = 1
                                                  f.Button1.PerformClick()
                                              End Sub, Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ip.bank_name_tb, {EventArgs.Empty}))
            ' The owner name and account number are joined by two spaces.
            Assert.Equal("صندوق  7654321", ip.acc_owner_tb.Text)
            ' The new cheque is cancelled, so only cheque 1001 of bank 1 is left for printing. Its
            ' row must carry bank 1's account, not the 7654321 picked last.
            ip.cancel_butt.PerformClick()
            ip.print_button.PerformClick()
            forms.print_selection.cheque_list.SelectedIndex = Array.IndexOf(forms.print_selection.cheque_keys, "melat1")
            forms.print_selection.preview_butt.PerformClick()
            Assert.Equal("صندوق  1234567", ip.Cyvoro3.info_print(0).acc_owner_name)
        Finally
            close_all()
            ui.fresh_db("info_PR")
            ui.put_back(ini, before)
        End Try
    End Sub

    <Fact>
    Public Sub cheque_setting_opens_the_cheque_area_landscape()
        ui.fresh_db("info_PR")
        Try
            open_from_main(0)
            forms.info_print.print_button.PerformClick()
            forms.print_selection.cheque_list.SelectedIndex = Array.IndexOf(forms.print_selection.cheque_keys, "melli1")
            Dim size As Size
            ui.answering(Of cheque_setting)(Sub(f) size = f.panel_main.Size, Sub() forms.print_selection.new_cheq_butt.PerformClick())
            ' The expected size is 827 wide by 354 high, so the panel is wider than it is tall.
            Assert.Equal(New Size(827, 354), size)
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub the_cheque_menu_leaves_new_cheque_settings_to_print_selection()
        Try
            forms.main.Show()
            ' Only the Text values of the items are compared.
            Assert.DoesNotContain("تنظیمات چک جدید", forms.main.cheque_menu.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
        Finally
            close_all()
        End Try
    End Sub

    <Fact>
    Public Sub a_cheque_due_today_lists_in_today_moed_show()
        ui.fresh_db("info_PR")
        Try
            Dim today As String = public_objects.major.current_date_read(public_objects.soft_title)
            ' There are three cheques: 1001 due today, 1002 long past and 1003 ten days ahead;
            ' only 1001 may be listed.
            ui.run_sql_on(info_PR, "INSERT INTO info (num, check_date, price) VALUES (1001, '" & today & "', 500000)",
                          "INSERT INTO info (num, check_date, price) VALUES (1002, '1301/01/01', 700000)",
                          "INSERT INTO info (num, check_date, price) VALUES (1003, '" & public_objects.major.date_add(today, 10) & "', 900000)")
            open_from_main(3)
            Dim t As today_moed_show = forms.today_moed_show
            Assert.Equal(1, t.InfoDataGridView.Rows.Count)
            Assert.Equal(1001, t.Cyvoro2.info(0).num)
            Dim printed As Integer = -1
            ' A result of -1 would mean print_select never opened; the one listed cheque should
            ' give one row.
            ui.answering(Of olampus_ns.print_select)(Sub(f) printed = f.rows.Count, Sub() t.Button2.PerformClick())
            Assert.Equal(1, printed)
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub a_state_chosen_in_cheque_current_state_reaches_the_cheque_row_in_moed_show_form()
        ui.fresh_db("info_PR")
        Try
            Dim today As String = public_objects.major.current_date_read(public_objects.soft_title)
            ui.run_sql_on(info_PR, "INSERT INTO info (num, check_date, price) VALUES (1001, '" & today & "', 500000)")
            open_from_main(2)
            Dim m As moed_show_form = forms.moed_show_form
            Assert.Equal(1, m.InfoDataGridView.Rows.Count)
            ' Index 1 of the state combo must put پاس شد in the cheque's statuss column of the
            ' screen's dataset.
            ui.answering(Of cheque_current_state)(Sub(f) f.ComboBox1.SelectedIndex = 1, Sub() m.Button3.PerformClick())
            Assert.Equal("پاس شد", m.Cyvoro2.info.FindBynum(1001)("statuss"))
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub a_state_chosen_in_today_moed_show_is_there_when_the_screen_opens_again()
        ui.fresh_db("info_PR")
        Try
            Dim today As String = public_objects.major.current_date_read(public_objects.soft_title)
            ui.run_sql_on(info_PR, "INSERT INTO info (num, check_date, price) VALUES (1001, '" & today & "', 500000)")
            open_from_main(3)
            ' Index 2 gives برگشت خورد. close_all disposes every form before the screen opens
            ' again, so the state seen afterwards was read back from the database.
            ui.answering(Of cheque_current_state)(Sub(f) f.ComboBox1.SelectedIndex = 2, Sub() forms.today_moed_show.Button3.PerformClick())
            close_all()
            open_from_main(3)
            Assert.Equal("برگشت خورد", forms.today_moed_show.InfoDataGridView.Rows(0).Cells("statuss").Value.ToString)
        Finally
            close_all()
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub the_bank_report_sums_the_chosen_banks_cheques()
        ui.fresh_db("main")
        Try
            ' Bank 1 opens with 1000000 and has two cheques of 300000 and 200000; bank 2's 999
            ' cheque must stay out of the sums.
            ui.run_sql("INSERT INTO bank_info (num, bank_name, first_mojoodi, first_mojoodi_date) VALUES (1, 'ملی', 1000000, '1398/01/01'), (2, 'ملت', 0, '1398/01/01')",
                       "INSERT INTO out_cheque_khodeman (num, factor_code, status_code, bank_code, bank_name, cheq_mablaq, sodoor_date, sanad_numm) VALUES " &
                       "(1, 1, 1, 1, 'ملی', 300000, '1398/02/01', 1), (2, 2, 1, 1, 'ملی', 200000, '1398/03/01', 2), (3, 3, 1, 2, 'ملت', 999, '1398/03/01', 3)")
            open_from_main(7)
            Dim r As rep_gh_bank_rep = forms.rep_gh_bank_rep
            r.RadioButton2.Checked = True
            ' bank_select is answered OK without moving, so its current bank, code 1, fills
            ' bank_code_tb.
            ui.answering(Of bank_select)(Sub(f) f.DialogResult = DialogResult.OK, Sub() r.Button3.PerformClick())
            Assert.Equal("1", r.bank_code_tb.Text)
            r.from_date.Text = "1398/01/01"
            r.to_date.Text = "1398/12/29"
            r.Button1.PerformClick()
            ' Worked example: bes_sum is 300000 + 200000 = 500000, bed_sum is the 1000000 opening,
            ' and mandeh_sum is 500000 - 1000000 = -500000.
            Assert.Equal(500000.0, CDbl(r.bes_sum.Value))
            Assert.Equal(1000000.0, CDbl(r.bed_sum_tb.Value))
            Assert.Equal(-500000.0, CDbl(r.mandeh_sum.Value))
            Dim first As DataGridViewRow = r.DataGridView2.Rows(0)
            ' The first grid row is the bank's opening balance, labelled موجودی اول دوره in both
            ' sharh and variz_type.
            Assert.Equal("ملی|موجودی اول دوره|موجودی اول دوره", first.Cells("name").Value & "|" & first.Cells("sharh").Value & "|" & first.Cells("variz_type").Value)
        Finally
            close_all()
            ui.fresh_db("main")
        End Try
    End Sub
End Class
