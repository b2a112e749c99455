' The banks, cash boxes, expense and income groups jobs, through the screens as main's menu opens them.
Public Class banks_tests

    ' Clicks main's menu item with this caption and gives back the screen it opened.
    Private Function open_screen(ByVal m As main, ByVal caption As String) As Form
        ' The click runs the menu handler, and DoEvents lets pending window messages run before
        ' ActiveMdiChild is read. Callers assign the returned Form to a typed variable, so a
        ' caption that opens some other screen fails there with an InvalidCastException.
        ui.click_item(m.banks_menu, caption)
        Application.DoEvents()
        Return m.ActiveMdiChild
    End Function

    ' Answers every modal dialog the job opens: message boxes with yes (their texts collected), save notices closed.
    Private Function answering_yes(ByVal job As Action) As List(Of String)
        ' Every message is recorded, not only the last. box_text's result is used when it is not
        ' Nothing, and the form's caption otherwise. Setting DialogResult on a form shown modally
        ' closes it, so the job goes on past each dialog.
        Dim said As New List(Of String)
        ui.answering(Of Form)(Sub(f)
                                  said.Add(If(ui.box_text(f), f.Text))
                                  f.DialogResult = DialogResult.Yes
                              End Sub, job)
        Return said
    End Function

    ' Defines a bank on the bank screen (F2 new, F5 save) and gives back its code.
    Private Function define_bank(ByVal m As main, ByVal name As String, ByVal opening As Double, Optional ByVal account As String = "4455") As Integer
        ' Gives back the code that NumTextBox shows after the save, and CInt throws if that field
        ' then holds no number. Unlike define_cash_box, this leaves the bank screen open.
        Dim banks As bank_infoo = open_screen(m, "تعریف بانک")
        banks.m_1_7_3.PerformClick()
        banks.bank_name_tb.Text = name
        banks.acc_num_tb.Text = account
        banks.first_mojoodi_tb.Value = opening
        answering_yes(Sub() banks.save_button.PerformClick())
        Return CInt(banks.NumTextBox.Text)
    End Function

    ' Defines a cash box on the cash-box screen.
    Private Sub define_cash_box(ByVal m As main, ByVal name As String, ByVal opening As Double)
        ' Every box gets the same opening date. The screen is closed after the save, so it does
        ' not stay among main's MDI children.
        Dim boxes As sandoq_info = open_screen(m, "تعریف صندوق")
        boxes.new_button.PerformClick()
        boxes.sandoq_name_tb.Text = name
        boxes.first_cash_tb.Value = opening
        boxes.first_date_tb.Text = "1399/01/01"
        answering_yes(Sub() boxes.save_button.PerformClick())
        boxes.Close()
    End Sub

    ' A new deposit (F2) of amount (Nothing: none) from the default cash box to the bank picked with F8; saved with F5
    ' when save.
    Private Function deposit(ByVal m As main, ByVal amount As Object, ByVal save As Boolean) As bank_variz_naqdi
        ' amount is an Object so that Nothing can mean "leave the field as it is"; any other value
        ' is converted when it is assigned to VarizTextBox.Value. The bank picker is answered OK
        ' without moving, so its current bank is taken, and each test that calls this defines one
        ' bank first. The slip number and date are fixed.
        Dim d As bank_variz_naqdi = open_screen(m, "واریز نقدی به بانک")
        d.m_2_4_3.PerformClick()
        ui.answering(Of bank_select)(Sub(b) b.DialogResult = DialogResult.OK, Sub() d.Button3.PerformClick())
        d.take_date_tb.Text = "1399/02/01"
        d.fish_numTextEdit3.Text = "778"
        If amount IsNot Nothing Then d.VarizTextBox.Value = amount
        ' With save False the screen is left unsaved and open for the caller, as the cash-box test
        ' does with its own save and cancel.
        If save Then answering_yes(Sub() d.save_button.PerformClick())
        Return d
    End Function

    <Fact>
    Public Sub a_bank_is_defined_and_refused_deletion_while_it_has_documents()
        ' The fresh_db call is repeated in Finally so that it also runs when an Assert throws
        ' partway through.
        ui.fresh_db("main")
        ' My.Forms hands out main's default instance. m.Close() in Finally disposes it, and the
        ' next test's access builds a new one.
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            define_bank(m, "ملی", 500000)
            ' Checks the exact row written: the name, the default account 4455 from define_bank
            ' and the 500000 opening.
            Assert.Equal(1, CInt(ui.sql_value("SELECT COUNT(*) FROM bank_info WHERE bank_name='ملی' AND hesab_num='4455' AND first_mojoodi=500000")))
            define_cash_box(m, "صندوق مرکزی", 0)
            ' The withdrawal below is checked for sandoq_code=1, the code passed here; Finally
            ' passes empty values back.
            ui.cash_box_chosen(1, "صندوق مرکزی")

            Dim w As bank_bardasht_naqdi = open_screen(m, "برداشت نقدی از بانک")
            w.m_2_5_3.PerformClick()
            ' As in deposit, bank_select is answered OK on its current row, which is the only bank
            ' defined.
            ui.answering(Of bank_select)(Sub(b) b.DialogResult = DialogResult.OK, Sub() w.Button3.PerformClick())
            w.take_date_tb.Text = "1399/02/01"
            w.fishTextEdit3.Text = "990"
            w.VarizTextBox.Value = 20000.0
            answering_yes(Sub() w.save_button.PerformClick())
            ' This 20000 withdrawal is the document whose count the refusal below must name.
            Assert.Equal(1, CInt(ui.sql_value("SELECT COUNT(*) FROM bank_bardasht_naqdi WHERE bank_name='ملی' AND bardasht_mblaq=20000 AND sandoq_code=1")))

            Dim banks As bank_infoo = open_screen(m, "تعریف بانک")
            ' Starting at -1 tells "print_select never opened" apart from "opened with no rows";
            ' with one bank defined the expected count is 1.
            Dim printed As Integer = -1
            ui.answering(Of olampus_ns.print_select)(Sub(p) printed = p.print_rows().Count, Sub() banks.print_button.PerformClick())
            Assert.Equal(1, printed)
            ' Delete and save run inside one answering_yes, so both the delete confirmation and
            ' the message that follows are answered and all their texts are collected.
            Dim said As List(Of String) = answering_yes(Sub()
                                                            banks.m_1_7_1.PerformClick()
                                                            banks.save_button.PerformClick()
                                                        End Sub)
            ' The refusal must name the one withdrawal saved above, and the bank row must still be
            ' there.
            Assert.Contains(said, Function(t) t.Contains("تعداد برداشت نقدی: 1"))
            Assert.Equal(1, CInt(ui.sql_value("SELECT COUNT(*) FROM bank_info")))
        Finally
            ui.cash_box_chosen("", "")
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub

    <Fact>
    Public Sub an_empty_date_gets_the_forms_message_on_the_bank_screen_and_its_report()
        ui.fresh_db("main")
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            Dim banks As bank_infoo = open_screen(m, "تعریف بانک")
            banks.m_1_7_3.PerformClick()
            banks.bank_name_tb.Text = "ملی"
            banks.acc_num_tb.Text = "4455"
            ' Only the date is emptied; the name and account are filled as in define_bank.
            banks.register_date_tb.Text = ""
            ' Exactly one message is expected: the date complaint, with no save notice after it
            ' and no bank row written.
            Assert.Equal({"کاربر گرامی: تاریخ اول دوره به درستی وارد نشده است"}, answering_yes(Sub() banks.save_button.PerformClick()))
            Assert.Equal(0, CInt(ui.sql_value("SELECT COUNT(*) FROM bank_info")))

            ' Only to_date is filled before Button1, and the single message expected is the
            ' report's date complaint.
            ui.click_item(m.reports_menu, "گزارش کارکرد بانک ها")
            Dim rep As gh_bank_rep = m.ActiveMdiChild
            rep.to_date.Text = "1399/12/29"
            Assert.Equal({"کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  "}, answering_yes(Sub() rep.Button1.PerformClick()))
        Finally
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub

    <Fact>
    Public Sub deleting_a_bank_leaves_the_other_banks_unwritten()
        ui.fresh_db("main")
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            define_bank(m, "ملی", 0)
            define_bank(m, "ملت", 0)
            Dim banks As bank_infoo = open_screen(m, "تعریف بانک")
            ' Position 0 makes the first row of the screen's binding source current, so the delete
            ' goes to that bank.
            banks.Bank_infoBindingSource.Position = 0
            answering_yes(Sub()
                              banks.m_1_7_1.PerformClick()
                              banks.save_button.PerformClick()
                          End Sub)
            Assert.Equal(1, CInt(ui.sql_value("SELECT COUNT(*) FROM bank_info WHERE bank_name='ملت'")))
            ' Any change_log row with an action other than ثبت must be for key_value 1001; such an
            ' action logged for any other key fails the test.
            Assert.Equal(0, CInt(ui.sql_value("SELECT COUNT(*) FROM change_log WHERE action <> 'ثبت' AND key_value <> '1001'")))
        Finally
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub

    <Fact>
    Public Sub a_deposit_moves_the_amount_from_the_cash_box_to_the_bank()
        ui.fresh_db("main")
        ' Emptying sandoq makes the box defined below the only one, matching the code 1 passed to
        ' cash_box_chosen.
        ui.run_sql("DELETE FROM sandoq")
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            define_cash_box(m, "صندوق مرکزی", 1000000)
            ui.cash_box_chosen(1, "صندوق مرکزی")
            ' An account with leading zeros and a dash checks that the saved value keeps its exact
            ' text.
            Dim code As Integer = define_bank(m, "ملت", 0, "0044-55")
            deposit(m, 300000, True)
            ' Worked example: the 1000000 opening minus the 300000 deposit leaves 700000 for box
            ' 1.
            Assert.Equal(700000.0, mojodi_felli_save_button(1, "bank_variz_naqdi"))
            ' The picked bank's account number is saved as written, leading zeros and dash kept.
            Assert.Equal("0044-55", ui.sql_value("SELECT account_number FROM bank_variz_naqdi"))

            ' The report is made directly with main as its MDI parent rather than from the menu.
            ' RadioButton2 with bank_code_tb narrows it to the new bank, and over the year's dates
            ' bes_sum must equal the single 300000 deposit.
            Dim rep As New gh_bank_rep With {.MdiParent = m}
            rep.Show()
            rep.RadioButton2.Checked = True
            rep.bank_code_tb.Text = code.ToString
            rep.from_date.Text = "1399/01/01"
            rep.to_date.Text = "1399/12/29"
            rep.Button1.PerformClick()
            Assert.Equal(300000.0, rep.bes_sum.Value)
            rep.Close()
        Finally
            ui.cash_box_chosen("", "")
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub

    <Fact>
    Public Sub a_cash_box_defined_is_selectable_as_default_and_the_next_deposit_uses_it()
        ui.fresh_db("main")
        ' With sandoq empty, the chooser has no box to offer.
        ui.run_sql("DELETE FROM sandoq")
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            ' With no cash box the chooser offers the cash-box definition and closes.
            Dim offered As New List(Of Type)
            ' Every dialog is answered OK and its type recorded. The cash-box screen must be among
            ' them, and no MDI child may stay open afterwards.
            ui.answering(Of Form)(Sub(f)
                                      offered.Add(f.GetType())
                                      f.DialogResult = DialogResult.OK
                                  End Sub, Sub() open_screen(m, "تعیین صندوق پیش فرض"))
            Assert.Contains(GetType(sandoq_info), offered)
            Assert.Empty(m.MdiChildren)

            define_cash_box(m, "صندوق مرکزی", 0)
            define_cash_box(m, "صندوق شعبه", 0)
            Dim chooser As current_sandoq = open_screen(m, "تعیین صندوق پیش فرض")
            Assert.Equal(2, chooser.ComboBox1.Items.Count)
            ' Index 1 is the second box defined, صندوق شعبه, which main's selected_sandoq must
            ' then show.
            chooser.ComboBox1.SelectedIndex = 1
            chooser.Button1.PerformClick()
            Assert.Equal("صندوق شعبه", m.selected_sandoq.Text)

            define_bank(m, "ملت", 0)
            ' The deposit gets no amount and no save. It must have taken the chosen box, whose
            ' code 2 is that of the second box after sandoq was emptied.
            Dim d As bank_variz_naqdi = deposit(m, Nothing, False)
            Assert.Equal("صندوق شعبه", d.sandoq_name.Text)
            Assert.Equal("2", d.sandoq_code.Text)
            ' Saved with no amount, it asks for the amount.
            Assert.Equal({"کاربر گرامی : مبلغ واریز مشخص نشده است"}, ui.boxes_said(Sub() d.save_button.PerformClick()))
            ' Cancel drops the unsaved deposit before Finally closes main.
            d.cancel_button.PerformClick()
        Finally
            ui.cash_box_chosen("", "")
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub

    <Fact>
    Public Sub two_financial_years_are_added_one_after_the_other()
        ui.fresh_db("main")
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            Dim f As finc_year_reg = open_screen(m, "تعریف سال مالی")
            ' Both years go through the same screen, each after new_button. The dates are built
            ' from the year, so 1403 gives 1403/01/01 and 1403/12/29.
            For Each y As Integer In {1403, 1404}
                f.new_button.PerformClick()
                ' Each control is focused before it is set, moving focus along the screen the way
                ' a user tabbing through it would.
                f.NumericUpDown1.Focus()
                f.NumericUpDown1.Value = y
                f.MaskedTextBox1.Focus()
                f.MaskedTextBox1.Text = y & "/01/01"
                f.register_date_tb.Focus()
                f.register_date_tb.Text = y & "/12/29"
                f.save_button.PerformClick()
            Next
            ' The row-value IN counts only rows whose year and start date both match, so 2 means
            ' each save wrote its own year.
            Assert.Equal(2, CInt(ui.sql_value("SELECT COUNT(*) FROM finc_year_list WHERE (year_num, start_date) IN ((1403, '1403/01/01'), (1404, '1404/01/01'))")))
        Finally
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub

    <Fact>
    Public Sub an_expense_group_added_lists_in_the_expense_list_filter()
        ui.fresh_db("main")
        public_objects.khjhhjfz = "12" ' what a passed master.hle leaves: group definition is in the edition
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            ' The caption must match the menu item's text exactly, with its doubled space and
            ' trailing space.
            Dim groups As hazineh_moeen = open_screen(m, "تعریف  گروه هزینه ها ")
            groups.vahed_box.Text = "اجاره محل"
            groups.Button1.PerformClick()
            ' One row in the screen's dataset after Button1 means the group was added once.
            Assert.Equal(1, groups.Cyvoro.hazineh_moeen.Rows.Count)
            groups.Close()

            Dim list As hazineh_print = open_screen(m, "چاپ لیست هزینه ها")
            ' GetItemText gives each item's shown text, so the check works whether the combo holds
            ' strings or bound rows.
            Dim names As List(Of String) = list.ComboBox1.Items.Cast(Of Object)().Select(Function(o) list.ComboBox1.GetItemText(o)).ToList()
            Assert.Contains("اجاره محل", names)
            list.Close()
        Finally
            public_objects.khjhhjfz = ""
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub
End Class
