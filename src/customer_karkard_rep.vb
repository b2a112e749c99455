''' <summary>
''' Shows one customer's account activity for a chosen date range and prints related reports.
''' DataGridView1 lists customers through Customer_listBindingSource, and the typed search narrows
''' that list. When a customer and a range are chosen, customer_data_loader pulls five transaction
''' tables into Cyvoro.gh_customer, numbers the rows and writes a running balance into each one. The
''' range sits in the fields d and dd; the radio buttons, CheckBox3/Button3, the refresh button and
''' the reports all read or set it. Grid layouts and the auto-picture checkbox are saved when the
''' form closes and restored when it loads.
''' </summary>
Public Class customer_karkard_rep
    ''' <summary>
    ''' Start and end of the date range last passed to customer_data_loader (it copies its arguments
    ''' here at the end). Button5's refresh and the report headers reuse these values.
    ''' </summary>
    Dim d As String
    Dim dd As String
    ''' <summary>
    ''' Rebuilds gh_customer for the account number in account_num_tb, limited to dates between d1
    ''' and d2. The first Try loads the rows. The second numbers them and computes the balances. The
    ''' row loading must finish first, because the balance sums read the radif values this method
    ''' assigns.
    ''' </summary>
    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String)

        major.show_hide_progress(1, "در حال محاسبه اطلاعات")

        Dim mojod_befor As Long?
        Dim bede_befor As Long?
        Dim filter_str As String

        ' The table is emptied first, so rows from a previous customer or range are never mixed
        ' into the new result.
        Cyvoro.gh_customer.Clear()

        Try
            ' Val turns empty or non-numeric account text into 0, which gives "num=0". Single
            ' quotes in the date text are doubled so the quoted literal stays well formed.
            Dim filter As String = "(num=" & Val(account_num_tb.Text).ToString & ") AND ([datee] BETWEEN  '" & Replace(d1, "'", "''") & "'  AND  '" & Replace(d2, "'", "''") & "')"
            ' The same filter runs against all five tables, so each of them needs num and datee
            ' columns. Merge appends each result into the one combined table.
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_variz", "gh_cu_variz.*", filter, My.MySettings.Default.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_bardasht", "gh_cu_bardasht.*", filter, My.MySettings.Default.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_out_cheque", "gh_cu_out_cheque.*", filter, My.MySettings.Default.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_new_check", "gh_cu_new_check.*", filter, My.MySettings.Default.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_vam_variz", "gh_cu_vam_variz.*", filter, My.MySettings.Default.mainConnectionString))
            ' Receives the sort expression "datee ASC". The loop below numbers rows by their
            ' position in Rows, so the balance follows whatever order this call leaves.
            major.dt_datatable_merger(Cyvoro.gh_customer, "datee ASC", "")
        Catch ex As Exception
            ' On failure the progress display is closed and the error is shown. Execution still
            ' goes on to the balance loop with whatever rows were merged.
            major.show_hide_progress(2, "در حال محاسبه اطلاعات")
            major.msg(ex.ToString)
        End Try

        Try

            '---------------------------------------------
            For q As Integer = 0 To Cyvoro.gh_customer.Rows.Count - 1
                Cyvoro.gh_customer.Rows(q).Item("radif") = q + 1
                Cyvoro.gh_customer.AcceptChanges()

                ' Val(...).ToString gives plain integer text for the DataTable filter expression,
                ' for example "radif <= 3".
                filter_str = "radif <= " & Val(Cyvoro.gh_customer.Rows(q).Item("radif")).ToString
                mojod_befor = major.dt_compute_to_double(Cyvoro.gh_customer.Compute("Sum(bestankar)", filter_str))
                bede_befor = major.dt_compute_to_double(Cyvoro.gh_customer.Compute("SUM([bedehkar])", filter_str))
                ' GetValueOrDefault treats an empty sum as 0, so a row with no credits yet yields
                ' a negative balance equal to the debits so far.
                Cyvoro.gh_customer.Rows(q).Item("mandeh") = mojod_befor.GetValueOrDefault - bede_befor.GetValueOrDefault
            Next
            Cyvoro.gh_customer.AcceptChanges()

            ' The figure at the top comes from the adapter's mandeh_balance query for the whole
            ' account. It does not depend on the chosen date range.
            mojod_befor = Customer_listTableAdapter.mandeh_balance(Val(account_num_tb.Text)).GetValueOrDefault
            ' FormatNumber with 0 decimals and digit grouping turns 1234567 into "1,234,567" when
            ' the culture groups with commas.
            mandeh_hesab_tb_top.Text = FormatNumber(mojod_befor.GetValueOrDefault, 0, TriState.False, TriState.UseDefault, TriState.True)
        Catch ex As Exception
            major.show_hide_progress(2, "در حال محاسبه اطلاعات")
            major.msg(ex.ToString)
        End Try
        ' Runs whether or not a Catch fired. After an error the progress display is therefore
        ' closed twice.
        major.show_hide_progress(2, "در حال محاسبه اطلاعات")
        ' The range is stored even if loading failed, so a refresh retries the same dates.
        d = d1
        dd = d2
        Try
            ' Inside a Try because a missing column raises an exception that is ignored here.
            DataGridView2.Columns("sanad_numm_variz").Visible = False
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Each save has its own Try, so one failure does not stop the others. The grid keys (form name
    ''' plus suffix) must match the keys me_Load passes to grid_sett_loader.
    ''' </summary>
    Private Sub me_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView1, Me.Name & "_customer_info")
        Catch ex As Exception

        End Try
        Try
            major.grid_sett_saver(DataGridView2, Me.Name & "_gh_customer")
        Catch ex As Exception

        End Try
        Try
            major.form_stt_saver(Me.Name, auto_change_pic_cb.Name, auto_change_pic_cb.Checked.ToString, "forms_stt.mdf")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts reuse the button handlers: F7 resets the customer list, F8 opens the
    ''' reports menu, and Escape closes the form.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F7
                f7Button6_Click(sender, e)
            Case Keys.F8
                f8Button11_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Grid layout and search setup run first. The Fill and the selection of the first search field
    ''' come next. Setting rb_pre_week fires its handler, which loads the last seven days for the
    ''' current customer before DataGridView2's saved layout is applied below.
    ''' </summary>
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        main.side_menu_vb(Me, main.side_drop_menu)
        ' Layout is suspended while saved column settings and formats are applied, then resumed at
        ' the end.
        DataGridView1.SuspendLayout()
        DataGridView2.SuspendLayout()

        Try
            major.grid_sett_loader(DataGridView1, Me.Name & "_customer_info", Cyvoro.customer_list, True, Customer_listBindingSource)
            ' "n0" shows whole numbers with group separators and no decimals.
            DataGridView1.Columns("balance").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("daryaft_summ").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("pardakht_summ").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("sum_out_chk").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("sum_dar_chk").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("vam_varizi_summ").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try
        ' Fills the two index-aligned search combos. ComboBox2's text is later used as the column
        ' name in filters and sorts.
        major.search_combo_loader(Cyvoro.customer_list, ComboBox1, ComboBox2)

        Customer_listTableAdapter.Fill(Cyvoro.customer_list)
        ' Selecting index 0 fires ComboBox1_SelectedIndexChanged, which keeps ComboBox2 in step.
        ' TextBox1_TextChanged refuses to search while nothing is selected.
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If
        Try
            ' The saved text is read with "False" as its default and converted with CBool. A bad
            ' value is ignored and leaves the checkbox unchanged.
            auto_change_pic_cb.Checked = CBool(major.form_stt_reader(Me.Name, auto_change_pic_cb.Name, "False", "forms_stt.mdf"))
        Catch ex As Exception

        End Try
        main.msg_panelPanel3.Hide()
        rb_pre_week.Checked = True
        Try
            major.grid_sett_loader(DataGridView2, Me.Name & "_gh_customer", Cyvoro.gh_customer, True, GhcustomerBindingSource)
            DataGridView2.Columns("bedehkar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("bestankar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("mandeh").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try

        DataGridView1.ResumeLayout()
        DataGridView2.ResumeLayout()
        ' The message panel stays visible until Panel2_VisibleChanged finds customers and hides
        ' it.
        msg_Panel4.Show()
        public_objects.versioning_contextmenu(reps)
    End Sub
    ''' <summary>
    ''' Public entry that reapplies the versioning context menu to reps, using the same call that
    ''' ends me_Load.
    ''' </summary>
    Public Sub ver_sub()
        public_objects.versioning_contextmenu(reps)
    End Sub
    ''' <summary>
    ''' Clears any search filter; the "num&gt;0" filter keeps rows with positive num only. It also
    ''' restores ordering by num, undoing the filter and sort that the search box sets.
    ''' </summary>
    Private Sub f7Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Customer_listBindingSource.Filter = "num>0"
        Customer_listBindingSource.Sort = "num  ASC"
    End Sub



    ''' <summary>
    ''' Focusing the search box shows the customer list panel on top.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        Panel2.Show()
        Panel2.BringToFront()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The two combos are filled in the same order, so equal indexes pair a display name with
        ' its column name.
        ComboBox2.SelectedIndex = ComboBox1.SelectedIndex

        Try
            ' Scrolls the customer grid to the searched column. An unknown column name throws, and
            ' the exception is ignored.
            DataGridView1.FirstDisplayedScrollingColumnIndex = DataGridView1.Columns.Item(ComboBox2.Text).Index
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads with the stored range d and dd. me_Load sets them through rb_pre_week, so they hold
    ''' dates by the time the form is usable.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Panel2.Hide()

        customer_data_loader(d, dd)

    End Sub
    ''' <summary>
    ''' Up and Down move through the filtered customer list and reopen it if hidden. Enter loads the
    ''' whole history from "1301/01/01" to today; the loader then stores that range in d and dd.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Up Then
            Customer_listBindingSource.MovePrevious()
            If Panel2.Visible = False Then
                Panel2.Visible = True
            End If
        End If
        If e.KeyCode = Keys.Down Then
            Customer_listBindingSource.MoveNext()
            If Panel2.Visible = False Then
                Panel2.Visible = True
            End If
        End If
        If e.KeyCode = Keys.Enter Then


            customer_data_loader("1301/01/01", major.current_date_read("olampus"))

            Panel2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Builds the customer filter as the user types. A search field must be chosen, and empty text
    ''' restores the full list sorted by the chosen column. The list panel opens only when something
    ''' matches.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information, "")
            Exit Sub
        ElseIf TextBox1.Text = "" Then
            ' The empty-text branch exits before validatte, so the colours are not refreshed here.
            Customer_listBindingSource.Filter = "num>0"
            Customer_listBindingSource.Sort = ComboBox2.Text & "  ASC"
            Exit Sub
        Else
            data_filler_binding_source(Cyvoro.customer_list, ComboBox2, TextBox1, CheckBox1, Customer_listBindingSource)
        End If
        If Customer_listBindingSource.Count > 0 Then
            Panel2.Show()
        End If
        Try
            validatte()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Turns the search text into a BindingSource RowFilter, based on the chosen column's data
    ''' type. Columns that are neither String nor Int32/Int64, and unknown column names, leave the
    ''' filter empty, so all rows show.
    ''' </summary>
    Sub data_filler_binding_source(ByVal dt As DataTable, ByVal combo_column_name As ComboBox, ByVal search_text As Control, ByVal between_search As CheckBox, ByVal bs As BindingSource)
        Dim str As String
        Dim search_mode As String
        ' With the checkbox ticked, a leading % makes the search match anywhere in the value.
        ' Otherwise it matches from the start.
        If between_search.Checked Then
            search_mode = "%"
        Else
            search_mode = ""
        End If
        str = ""
        Try
            If dt.Columns(combo_column_name.Text).DataType Is System.Type.GetType("System.String") Then
                ' Wildcard characters are escaped by bracketing them, then quotes are doubled.
                ' With text a%b'c and the checkbox ticked, the filter becomes name LIKE
                ' '%a[%]b''c%'.
                str = combo_column_name.Text & " LIKE '" & search_mode & Replace(System.Text.RegularExpressions.Regex.Replace(search_text.Text, "[\[\]*%]", "[$0]"), "'", "''") & "%'"
            End If
            ' Integer columns use exact equality. Val gives 0 for non-numeric text, so such text
            ' matches only rows with value 0.
            If dt.Columns(combo_column_name.Text).DataType Is System.Type.GetType("System.Int32") Or dt.Columns(combo_column_name.Text).DataType Is System.Type.GetType("System.Int64") Then
                str = combo_column_name.Text & " = " & Val(search_text.Text).ToString
            End If
        Catch ex As Exception

        End Try
        ' The sort is set even when the filter is empty.
        bs.Filter = str
        bs.Sort = combo_column_name.Text & "  ASC"
    End Sub
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel2.Hide()


        customer_data_loader("1301/01/01", major.current_date_read("olampus"))

    End Sub
    ''' <summary>
    ''' When the list closes, the detail area (Panel4) is enabled only if some customer matches;
    ''' otherwise the message panel is shown. Changing Panel4.Enabled in turn toggles Panel3 through
    ''' Panel4_EnabledChanged.
    ''' </summary>
    Private Sub Panel2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.VisibleChanged
        If Panel2.Visible = False Then
            If Customer_listBindingSource.Count > 0 Then
                Panel4.Enabled = True
                msg_Panel4.Hide()
            Else
                Panel4.Enabled = False
                msg_Panel4.Show()
                msg_Panel4.BringToFront()
            End If
        Else
            validatte()
        End If
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim p As New olampus_ns.print_select
        major.sett_writer2_all(26, major.pathh("\data\help\movie\data\tutorial\1005\2.wmv"), "olampus")
        p.ShowDialog()
    End Sub

    ''' <summary>
    ''' Colours the status fields green when statusTextBox5 contains the literal checked below, and
    ''' red otherwise. The balance boxes turn green only for a positive balance.
    ''' </summary>
    Sub validatte()
        If Not statusTextBox5.Text.Contains("باز") Then
            statusTextBox5.BackColor = Color.Red
            St_accountTextBox.BackColor = Color.Red
        Else
            statusTextBox5.BackColor = Color.LightGreen
            St_accountTextBox.BackColor = Color.LightGreen
        End If
        Try
            ' Val reads only the leading number, so "1,234" gives 1; that is still positive. A
            ' zero or negative balance is shown red.
            If Val(mandeh_hesab_tb_side.Text) > 0 Then
                mandeh_hesab_tb_side.BackColor = Color.LightGreen
                mandeh_hesab_tb_top.BackColor = Color.LightGreen
            Else
                mandeh_hesab_tb_side.BackColor = Color.Red
                mandeh_hesab_tb_top.BackColor = Color.Red
            End If
            ' Clears the picture on every refresh, so an image from the previous customer never
            ' stays on screen.
            PictureBox1.Image = Nothing
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim pa As String = major.pathh("\data\help\movie\data\tutorial\1003\1.wmv")
            If System.IO.File.Exists(pa) Then
                major.movie_player(pa)

            Else
                MsgBox("کاربر گرامی: فایل راهنما وجود ندارد یا حذف شده ویا نصب نشده است", MsgBoxStyle.Information, "")
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub


    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim pa As String = major.pathh("\data\help\movie\data\tutorial\1003\2.wmv")
            If System.IO.File.Exists(pa) Then
                major.movie_player(pa)

            Else
                MsgBox("کاربر گرامی: فایل راهنما وجود ندارد یا حذف شده ویا نصب نشده است", MsgBoxStyle.Information, "")
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Panel3 is shown exactly when Panel4 is enabled.
    ''' </summary>
    Private Sub Panel4_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel4.EnabledChanged
        Try
            Panel3.Visible = Panel4.Enabled
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' CheckBox2 opens the custom range panel. Checking it clears all three range radio buttons;
    ''' their handlers act only on becoming checked, so no reload happens here.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel6.Visible = CheckBox2.Checked
        If CheckBox2.Checked Then
            rb_all.Checked = False
            rb_pre_month.Checked = False
            rb_pre_week.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Hides the custom range panel but leaves CheckBox2 checked.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Panel6.Hide()
    End Sub

    ''' <summary>
    ''' "All" means from the fixed start date "1301/01/01" up to today's date.
    ''' </summary>
    Private Sub rb_all_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_all.CheckedChanged
        If rb_all.Checked Then
            CheckBox2.Checked = False
            ' d and dd are set before the call. The loader stores the same values again once it
            ' finishes.
            d = "1301/01/01"
            dd = major.current_date_read("olampus")

            customer_data_loader(d, dd)

        End If
    End Sub

    ''' <summary>
    ''' Last week means today minus 7 days through today. Unchecking CheckBox2 only hides Panel6.
    ''' </summary>
    Private Sub rb_pre_week_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_pre_week.CheckedChanged
        If rb_pre_week.Checked Then
            d = major.date_add(major.current_date_read("olampus"), -7)
            dd = major.current_date_read("olampus")

            CheckBox2.Checked = False

            customer_data_loader(d, dd)
        End If
    End Sub

    ''' <summary>
    ''' This "month" is a fixed 30 days back, not a calendar month.
    ''' </summary>
    Private Sub rb_pre_month_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_pre_month.CheckedChanged
        If rb_pre_month.Checked Then
            d = major.date_add(major.current_date_read("olampus"), -30)
            dd = major.current_date_read("olampus")

            CheckBox2.Checked = False

            customer_data_loader(d, dd)
        End If
    End Sub

    ''' <summary>
    ''' d and dd are set to the full range whether the box is checked or not. Unchecking clears and
    ''' unlocks the custom date boxes, but d and dd keep the full range. Nothing reloads until
    ''' Button3 is clicked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        d = "1301/01/01"
        dd = major.current_date_read("olampus")
        If CheckBox3.Checked Then
            date_textbox.Text = d
            MaskedTextBox1.Text = dd
            date_textbox.Enabled = False
            MaskedTextBox1.Enabled = False
        Else
            date_textbox.Text = ""
            MaskedTextBox1.Text = ""
            date_textbox.Enabled = True
            MaskedTextBox1.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Loads the range typed into the two date boxes without checking it. The loader doubles quotes
    ''' in these values.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        d = date_textbox.Text
        dd = MaskedTextBox1.Text
        customer_data_loader(d, dd)
    End Sub

    ''' <summary>
    ''' Prints the cheques paid to this customer for a range picked in a dialog. The Label objects
    ''' created above are replaced by that dialog's date_from and date_to controls, and their Text
    ''' is read only after an OK result.
    ''' </summary>
    Private Sub لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem.Click
        Dim a, b, c As String
        Dim f As New Label
        Dim t As New Label
        Dim ad As New cyvoroTableAdapters.out_cheque_khodemanTableAdapter

        f = dc.Controls("date_from")
        t = dc.Controls("date_to")
        dc.ShowDialog()

        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            a = f.Text
            b = t.Text

            major.show_hide_progress(1)
            Try
                ' Fills out_cheque_khodeman for the account, passing 1 as the second filter value,
                ' with the picked dates.
                ad.FillBy_fcode_datee(Cyvoro.out_cheque_khodeman, Val(account_num_tb.Text), 1, a, b)

                ' The early exit inside the Try skips the later call, so the progress display is
                ' closed here first.
                If Cyvoro.out_cheque_khodeman.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری چک پرداختی ثبت نشده است", MsgBoxStyle.Information, "")
                    Exit Sub
                End If


                Dim print As New olampus_ns.print_select

                ' a, b and c are reused from date values to become the three header lines of the
                ' printout.
                a = "از: " & a & " تا: " & b
                b = "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text
                c = "ش حساب: " & account_num_tb.Text

                ' The print form reads its settings from an @-separated Tag: table name, filter,
                ' connection string, title, "p", the permission result followed by "37", the three
                ' header lines, "True" and the sort "ASC,num". The field order must match what
                ' print_select expects.
                print.Tag = Cyvoro.out_cheque_khodeman.TableName & "@" & "num<1100" & "@" & My.MySettings.Default.mainConnectionString & _
                            "@" & "لیست چک های پرداختی به مشتری " & _
                            "@" & "p" & _
                            "@" & major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & a & _
                            "@" & b & "@" & c & "@True@ASC,num"
                ' The table data is handed over through grid_print_data_to_xml before the print
                ' form opens.
                major.grid_print_data_to_xml(Cyvoro, Cyvoro.out_cheque_khodeman.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
                major.show_hide_progress(2)

                print.ShowDialog()
                print.Dispose()
            Catch ex As Exception
                ' The progress display is closed in the Catch and again after the Try.
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try
            major.show_hide_progress(2)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the paid-cheques report, but it fills new_check with "variz" and the account
    ''' number.
    ''' </summary>
    Private Sub لیستچکهایدریافتیازمشتریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستچکهایدریافتیازمشتریToolStripMenuItem.Click
        Dim a, b, c As String
        Dim f As New Label
        Dim t As New Label
        Dim ad As New cyvoroTableAdapters.new_checkTableAdapter

        f = dc.Controls("date_from")
        t = dc.Controls("date_to")
        dc.ShowDialog()

        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            a = f.Text
            b = t.Text

            major.show_hide_progress(1)
            Try
                ad.FillBy_fcode_datee(Cyvoro.new_check, "variz", Val(account_num_tb.Text), a, b)

                If Cyvoro.new_check.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری چک دریافتی ثبت نشده است", MsgBoxStyle.Information, "")
                    Exit Sub
                End If


                Dim print As New olampus_ns.print_select

                a = "از: " & a & " تا: " & b
                b = "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text
                c = "ش حساب: " & account_num_tb.Text

                print.Tag = Cyvoro.new_check.TableName & "@" & "num<1100" & "@" & My.MySettings.Default.mainConnectionString & _
                            "@" & "لیست چک های دریافتی از مشتری " & _
                            "@" & "p" & _
                            "@" & major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & a & _
                            "@" & b & "@" & c & "@True@ASC,num"
                major.grid_print_data_to_xml(Cyvoro, Cyvoro.new_check.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
                major.show_hide_progress(2)

                print.ShowDialog()
                print.Dispose()
            Catch ex As Exception
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try
            major.show_hide_progress(2)
        End If
    End Sub

    ''' <summary>
    ''' Stimulsoft report of the current account activity. It needs rows in DataGridView2, and it
    ''' fills the company name and the stored range d/dd into named text components.
    ''' </summary>
    Private Sub گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem.Click
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim rtxt As New Stimulsoft.Report.Components.StiText
        major.show_hide_progress(1)
        Try
            ' A missing report file, or a component name absent from it, throws and is reported by
            ' the Catch.
            StiReport1.Load(major.pathh("\data\rep\karkard_hesab_all_la.mrt"))

            rtxt = StiReport1.GetComponentByName("sa_name")
            rtxt.Text = major.company_name_read("olampus")


            rtxt = StiReport1.GetComponentByName("start_date_tb")
            rtxt.Text = "از تاریخ: " & d


            rtxt = StiReport1.GetComponentByName("end_date_tb")
            rtxt.Text = "تا تاریخ: " & dd

            ' Registers the whole Cyvoro dataset, so the report can use gh_customer as built by
            ' customer_data_loader.
            StiReport1.RegData(Cyvoro)
            major.show_hide_progress(2)
            StiReport1.Show(True)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' Cash deposit and withdrawal report; it follows the cheque reports' dialog and print flow,
    ''' but on givtake.
    ''' </summary>
    Private Sub لیستواریزوبرداشتهاینقدیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستواریزوبرداشتهاینقدیToolStripMenuItem.Click
        Dim a, b, c As String
        Dim f As New Label
        Dim t As New Label
        Dim ad As New cyvoroTableAdapters.givtakeTableAdapter

        f = dc.Controls("date_from")
        t = dc.Controls("date_to")
        dc.ShowDialog()

        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            a = f.Text
            b = t.Text

            major.show_hide_progress(1)
            Try
                ' FillBy_date takes the account number and the picked range. The merger call that
                ' follows receives the sort "num ASC" before the empty check.
                ad.FillBy_date(Cyvoro.givtake, Val(account_num_tb.Text), a, b)
                major.dt_datatable_merger(Cyvoro.givtake, "num ASC", "")
                If Cyvoro.givtake.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری واریز و برداشت نقدی ثبت نشده است", MsgBoxStyle.Information, "")
                    Exit Sub
                End If


                Dim print As New olampus_ns.print_select

                a = "از: " & a & " تا: " & b
                b = "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text
                c = "ش حساب: " & account_num_tb.Text

                print.Tag = Cyvoro.givtake.TableName & "@" & "num<1100" & "@" & My.MySettings.Default.mainConnectionString & _
                            "@" & "لیست واریز و برداشت های نقد مشتری " & _
                            "@" & "p" & _
                            "@" & major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & a & _
                            "@" & b & "@" & c & "@True@ASC,num"
                major.grid_print_data_to_xml(Cyvoro, Cyvoro.givtake.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
                major.show_hide_progress(2)

                print.ShowDialog()
                print.Dispose()
            Catch ex As Exception
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try
            major.show_hide_progress(2)
        End If
    End Sub

    ''' <summary>
    ''' Prints the current gh_customer through the print form, using the stored range d/dd for the
    ''' header. Unlike the menu reports above, it has no progress display and no Try.
    ''' </summary>
    Private Sub گزارشکارکردحسابمشتریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشکارکردحسابمشتریToolStripMenuItem.Click
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        ' Receives "[datee] ASC" again before export. The Tag's last field asks the print form for
        ' "ASC,radif", the numbering built by customer_data_loader.
        major.dt_datatable_merger(Cyvoro.gh_customer, "[datee] ASC", "")
        Dim print As New olampus_ns.print_select

        Dim a As String = "از: " & d & " تا: " & dd
        Dim b As String = "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text
        Dim c As String = "ش حساب: " & account_num_tb.Text

        ' Same @-separated layout as the other print reports, with gh_customer and the radif sort.
        print.Tag = Cyvoro.gh_customer.TableName & "@" & "num<1100" & "@" & My.MySettings.Default.mainConnectionString & _
                    "@" & " گزارش کارکرد حساب مشتریان " & _
                    "@" & "p" & _
                    "@" & major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & a & _
                    "@" & b & "@" & c & "@True@ASC,radif"
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.gh_customer.TableName)
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        print.ShowDialog()
        print.Dispose()
    End Sub

    ''' <summary>
    ''' Buttons 7, 10 and 12 load an attachment image for the customer number in num_TextBox3. Each
    ''' one passes its own category text.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", num_TextBox3.Text, "نمون")
        Catch ex As Exception

            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub p1Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", num_TextBox3.Text, "عکس متقا")
        Catch ex As Exception

            major.msg(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Any change of current customer refreshes the status colours and clears the picture.
    ''' </summary>
    Private Sub Customer_infoBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Customer_listBindingSource.CurrentChanged
        Try
            validatte()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With auto_change_pic_cb on, moving the grid cell reloads the picture. p1Button10_Click
    ''' handles its own load errors, so this Catch, which turns the option off, runs only if
    ''' something else in that call throws.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        Try
            If auto_change_pic_cb.Checked Then
                p1Button10_Click(sender, e)
            End If
        Catch ex As Exception
            auto_change_pic_cb.Checked = False
        End Try
    End Sub

    ''' <summary>
    ''' An empty DataError handler stops DataGridView from showing its default error dialog, so bad
    ''' cell values pass silently.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    ''' <summary>
    ''' Shows the reports menu reps from Button11; F8 reaches the same handler.
    ''' </summary>
    Private Sub f8Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        major.button_context_menu(Button11, reps)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", num_TextBox3.Text, "مهر")
        Catch ex As Exception

            major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Plays the tutorial video for this form, with no existence check.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1010\p1p_6_1_reps_mosh_karkard.wmv"))
    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub
End Class
