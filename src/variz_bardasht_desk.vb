' Drives a customer account desk: the upper grid lists customers narrowed by a chosen search
' column and typed text, and the lower grid shows one customer's ledger rows for a date range.
' customer_data_loader merges five ledger tables into Cyvoro.gh_customer, numbers the rows and
' computes a running balance. It then stores the range in the fields d and dd, so reloads after
' the m_2_1_x dialogs and the reports reuse the same span. Radio buttons and date boxes choose
' that range. Search handlers rebuild Customer_listBindingSource.Filter, and validatte recolors
' the status and balance boxes whenever the current customer changes.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Drawing.Imaging
Public Class variz_bardasht_desk
    ''' <summary>
    ''' Reloads the ledger of the account in account_num_tb for d1..d2 and must run on the UI thread
    ''' because it writes grid and text box state directly. The two Try blocks are independent: a
    ''' failed query still lets the numbering and balance step run over whatever rows were merged.
    ''' </summary>
    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String)
        ' Mode 1 shows the progress message and mode 2 hides it, as every caller in this form
        ' pairs them; each exit path below calls mode 2.
        major.show_hide_progress(1, "در حال محاسبه اطلاعات")
        Dim bes As Int64?
        Dim bed As Int64?
        Dim srch_string As String
        ' Cleared first so rows of the previously shown customer or range never survive into the
        ' new merge.
        Cyvoro.gh_customer.Clear()
        Try
            ' One filter is shared by all five queries. Val turns the account text into a number,
            ' so "12ab" becomes 12 and empty text becomes 0. Single quotes in the dates are
            ' doubled so a quote cannot end the SQL literal early.
            Dim where_clause As String = "(num=" & Val(account_num_tb.Text).ToString & ") AND ([datee] BETWEEN  '" & Replace(d1, "'", "''") & "'  AND  '" & Replace(d2, "'", "''") & "')"

            ' Each Merge appends the rows of one source table into the same DataTable, so
            ' gh_customer ends up holding the variz, bardasht, outgoing cheque, new cheque and
            ' vam_variz rows side by side.
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_variz", "gh_cu_variz.*", where_clause, My.Settings.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_bardasht", "gh_cu_bardasht.*", where_clause, My.Settings.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_out_cheque", "gh_cu_out_cheque.*", where_clause, My.Settings.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_new_check", "gh_cu_new_check.*", where_clause, My.Settings.mainConnectionString))
            Cyvoro.gh_customer.Merge(major.sql_table_return_query("gh_cu_vam_variz", "gh_cu_vam_variz.*", where_clause, My.Settings.mainConnectionString))

            ' Called with the sort expression "datee ASC" before numbering; the loop below walks
            ' Rows in whatever order this leaves them, and the running balance follows that order.
            major.dt_datatable_merger(Cyvoro.gh_customer, "datee ASC", "")
        Catch load_ex As Exception
            major.show_hide_progress(2, "در حال محاسبه اطلاعات")
            major.msg(load_ex.ToString)
        End Try
        Try
            ' Running balance: each row gets radif = position + 1, then the sums of bestankar and
            ' bedehkar over rows with radif up to that value give mandeh. For example, rows
            ' (bestankar 500, bedehkar 0) then (bestankar 0, bedehkar 200) give mandeh 500 and
            ' then 300.
            For i1 As Integer = 0 To Cyvoro.gh_customer.Rows.Count - 1
                Cyvoro.gh_customer.Rows(i1).Item("radif") = i1 + 1
                Cyvoro.gh_customer.AcceptChanges()
                ' Val on the stored radif keeps the filter numeric, e.g. "radif <= 3" for the
                ' third row.
                srch_string = "radif <= " & Val(Cyvoro.gh_customer.Rows(i1).Item("radif")).ToString
                ' dt_compute_to_double converts the Compute result to a number, including the
                ' DBNull that Compute returns when no rows match.
                bes = major.dt_compute_to_double(Cyvoro.gh_customer.Compute("Sum(bestankar)", srch_string))
                bed = major.dt_compute_to_double(Cyvoro.gh_customer.Compute("SUM([bedehkar])", srch_string))
                Cyvoro.gh_customer.Rows(i1).Item("mandeh") = bes - bed
            Next
            Cyvoro.gh_customer.AcceptChanges()

            ' bes is reused here for the account's stored balance from the table adapter rather
            ' than the last running mandeh, so the top box can differ from the grid's last row
            ' when the range does not cover the full history.
            bes = Customer_listTableAdapter.mandeh_balance(Val(account_num_tb.Text))
            ' Formatted with no decimals and with digit grouping, e.g. 1234567 shows as 1,234,567
            ' under a comma-grouping culture; f2Button2_Click strips the commas before calling Val
            ' on this text.
            mandeh_hesab_tb_top.Text = FormatNumber(bes, 0, TriState.False, TriState.UseDefault, TriState.True)
        Catch calc_ex As Exception
            major.show_hide_progress(2, "در حال محاسبه اطلاعات")
            major.msg(calc_ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال محاسبه اطلاعات")

        ' Storing the range here means every caller, including the Enter key and the full-history
        ' paths, leaves d and dd describing what the grid now shows.
        d = d1
        dd = d2

        Try
            ' Hidden on every reload because grid_sett_loader may restore its visibility; if the
            ' column does not exist, the exception is swallowed.
            DataGridView2.Columns.Item("sanad_numm_variz").Visible = False
        Catch t As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Start of the range last loaded, fed back to customer_data_loader by Button5, the m_2_1_x
    ''' dialogs and the report captions.
    ''' </summary>
    Dim d As String
    ''' <summary>
    ''' End of the range last loaded; paired with d.
    ''' </summary>
    Dim dd As String
    ''' <summary>
    ''' Each save sits in its own Try so a failure in one grid's settings does not skip the others.
    ''' The keys match the ones me_Load reads.
    ''' </summary>
    Private Sub me_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView1, Me.Name & "_customer_info")
        Catch t As Exception
        End Try
        Try
            major.grid_sett_saver(DataGridView2, Me.Name & "_gh_customer")
        Catch e2 As Exception
        End Try
        'form setting saver
        Try
            ' The checkbox state is stored as the string "True" or "False", which me_Load reads
            ' back with "False" as the default.
            major.form_stt_saver(Me.Name, auto_change_pic_cb.Name, auto_change_pic_cb.Checked.ToString, "forms_stt.mdf")
        Catch e3 As Exception
        End Try


    End Sub

    Private Sub me_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.F2 Then
            f2Button2_Click(sender, e)
        End If
        If e.KeyCode = Keys.F3 Then
            ' F3 and F4 act only when the matching menu item is enabled, so the keyboard follows
            ' the same version gating as the menu; F2 and F7 have no such check.
            If m_2_1_2.Enabled = True Then

                f3Button8_Click(sender, e)
            End If
        End If
        If e.KeyCode = Keys.F4 Then
            If m_2_1_3.Enabled = True Then

                f4Button9_Click(sender, e)
            End If
        End If
        If e.KeyCode = Keys.F7 Then
            f7Button6_Click(sender, e)
        End If
        If e.KeyCode = Keys.F8 Then

            f8Button11_Click(sender, e)

        End If

    End Sub

    ''' <summary>
    ''' Order matters: layout is suspended while grid settings load, the combo boxes are filled
    ''' before the customer table, and setting rb_pre_week last triggers the first ledger load.
    ''' </summary>
    Private Sub me_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        main.side_menu_vb(Me, main.side_drop_menu)
        DataGridView1.SuspendLayout()
        DataGridView2.SuspendLayout()


        Try
            Me.min_mablaq_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            ' Restores saved column layout for the customer grid and binds it; if a named column
            ' is missing, the remaining format lines are skipped by the empty Catch.
            major.grid_sett_loader(DataGridView1, Me.Name & "_customer_info", Cyvoro.customer_list, True, Customer_listBindingSource)
            DataGridView1.Columns("balance").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("daryaft_summ").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("pardakht_summ").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("sum_out_chk").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("sum_dar_chk").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("vam_varizi_summ").DefaultCellStyle.Format = "n0"
        Catch r As Exception
        End Try


        ' The search combos are loaded from the table schema before Fill, so column choices exist
        ' even when the table has no rows.
        major.search_combo_loader(Cyvoro.customer_list, ComboBox1, ComboBox2)
        Customer_listTableAdapter.Fill(Cyvoro.customer_list)

        If ComboBox1.Items.Count > 0 Then
            ' Selecting index 0 fires ComboBox1_SelectedIndexChanged, which syncs ComboBox2 and
            ' scrolls the grid to that column.
            ComboBox1.SelectedIndex = 0
        End If


        'form setting reader

        Try
            auto_change_pic_cb.Checked = major.form_stt_reader(Me.Name, auto_change_pic_cb.Name, "False", "forms_stt.mdf")
        Catch e3 As Exception
        End Try

        main.msg_panelPanel3.Hide()
        ' When this changes the radio state, rb_pre_week_CheckedChanged loads the last seven days
        ' for the current account.
        rb_pre_week.Checked = True
        ver_sub()
        menu_status_button(Me.m_2_1_1, Me.m_2_1_2, Me.m_2_1_3)
        menu_status_button(Me.m_2_1_4, Me.m_2_1_4, Me.m_2_1_4)

        Try
            major.grid_sett_loader(DataGridView2, Me.Name & "_gh_customer", Cyvoro.gh_customer, True, GhcustomerBindingSource)
            DataGridView2.Columns("bedehkar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("bestankar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("mandeh").DefaultCellStyle.Format = "n0"

        Catch t As Exception
        End Try

        DataGridView1.ResumeLayout()
        DataGridView2.ResumeLayout()

        msg_Panel4.Show()

        Try
            ' main.qeqwfdwd runs only when rb_generator-style call rnd_generator(1, 10) returns 3;
            ' any exception from it is ignored so loading still finishes.
            If major.rnd_generator(1, 10) = 3 Then
                main.qeqwfdwd()
            End If
        Catch ee As Exception
        End Try

    End Sub

    Sub ver_sub()
        ' Applies version permissions to m_2_1_2..m_2_1_4 and their picture boxes, and to the reps
        ' context menu; it is called again after reloads so the buttons are re-evaluated.
        versioning_butt_permission(New Button() {Me.m_2_1_2, Me.m_2_1_3, Me.m_2_1_4}, _
                                   New PictureBox() {Me.ver_PictureBox1, Me.PictureBox2, Me.PictureBox3})

        versioning_contextmenu(Me.reps)

    End Sub

    Private Sub f7Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Resets the customer view to every row with num above zero, ordered by num, dropping any
        ' search filter.
        Customer_listBindingSource.Filter = "num>0"
        Customer_listBindingSource.Sort = "num  ASC"
    End Sub

    Private Sub TextBox1_GotFocus(sender As Object, e As System.EventArgs) Handles TextBox1.GotFocus
        Panel2.Show()
        Panel2.BringToFront()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        ' ComboBox2 is kept at the same index as ComboBox1, and its Text is used as the column
        ' name for filtering, sorting and scrolling.
        ComboBox2.SelectedIndex = ComboBox1.SelectedIndex

        Try
            ' An unknown column name throws and is ignored, leaving the scroll position unchanged.
            DataGridView1.FirstDisplayedScrollingColumnIndex = DataGridView1.Columns.Item(ComboBox2.Text).Index
        Catch ee As Exception

        End Try
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Panel2.Hide()
        ' Reloads the newly current customer over the range stored in d and dd.
        customer_data_loader(d, dd)
        ver_sub()
    End Sub

    ''' <summary>
    ''' Up and Down move the current customer without leaving the search box and reopen Panel2;
    ''' Enter loads the full history up to today and closes it.
    ''' </summary>
    Private Sub TextBox1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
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
            ver_sub()
        End If

    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' No search column means no filter can be built, so the user is told and the view is left
        ' as it is.
        If Me.ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information)
            Return
        End If
        ' Empty search text restores the num>0 view sorted by the chosen column instead of
        ' filtering on an empty string.
        If Me.TextBox1.Text = "" Then
            Customer_listBindingSource.Filter = "num>0"
            Customer_listBindingSource.Sort = ComboBox2.Text + "  ASC"
            Return
        End If

        data_filler_binding_source(Cyvoro.customer_list, ComboBox2, TextBox1, CheckBox1, Customer_listBindingSource)
        ' Panel2 opens only when the filter matched something, which in turn runs validatte
        ' through Panel2_VisibleChanged.
        If Customer_listBindingSource.Count > 0 Then
            Panel2.Show()
        End If
        Try
            validatte()
        Catch r As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds a DataView row filter for the column named by combo_column_name. String columns use a
    ''' prefix LIKE, or a contains LIKE when between_search is checked; Int32 columns use equality
    ''' on Val of the text. Any other type, or an unknown column, leaves the filter empty and so
    ''' shows every row.
    ''' </summary>
    Public Sub data_filler_binding_source(ByVal dt As DataTable, ByVal combo_column_name As ComboBox, ByVal search_text As Control, _
                                      ByVal between_search As CheckBox, ByVal bs As BindingSource)
        Dim qu1 As String

        Dim col_ch As String

        If between_search.Checked = True Then
            col_ch = "%"
        Else
            col_ch = ""
        End If
        qu1 = ""
        Try
            If dt.Columns(combo_column_name.Text).DataType Is GetType(String) Then
                ' Brackets are wrapped around [, ], * and % so they match literally in LIKE, and
                ' quotes are doubled. For example, "50%" with the checkbox cleared gives "col LIKE
                ' '50[%]%'", and with it checked gives "col LIKE '%50[%]%'".
                qu1 = combo_column_name.Text & " LIKE '" & col_ch & Replace(System.Text.RegularExpressions.Regex.Replace(search_text.Text, "[\[\]*%]", "[$0]"), "'", "''") & "%'"
            End If

            If dt.Columns(combo_column_name.Text).DataType Is GetType(Int32) Or dt.Columns(combo_column_name.Text).DataType Is GetType(Integer) Then
                ' Val reads leading digits only, so "12ab" filters on 12 and non-numeric text
                ' filters on 0.
                qu1 = combo_column_name.Text & " = " & Val(search_text.Text).ToString
            End If
        Catch r As Exception
        End Try


        bs.Filter = qu1
        bs.Sort = combo_column_name.Text + "  ASC"
    End Sub
    Private Sub Button11_Click_1(sender As System.Object, e As System.EventArgs)
        Panel2.Hide()
        customer_data_loader("1301/01/01", major.current_date_read("olampus"))
    End Sub

    ''' <summary>
    ''' When the search panel closes, the ledger panel is enabled only if a customer is selected;
    ''' the msg_Panel4 placeholder covers it otherwise. Panel4_EnabledChanged then mirrors this onto
    ''' Panel3.
    ''' </summary>
    Private Sub Panel2_VisibleChanged(sender As Object, e As System.EventArgs) Handles Panel2.VisibleChanged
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

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs)
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information)
            Return
        End If
        Dim print_sel_frm As New olampus_ns.print_select
        major.sett_writer2_all(26, major.pathh("\data\help\movie\data\tutorial\1005\2.wmv"), "olampus")
        print_sel_frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Recolors the status and balance boxes red or green for the current customer and loads its
    ''' saved minimum balance. Callers wrap it in Try, since it runs on every current-row change.
    ''' </summary>
    Sub validatte()
        ' The account counts as open only when the status text contains the word "باز"; the same
        ' test guards the m_2_1_1..m_2_1_3 actions.
        If statusTextBox5.Text.Contains("باز") = False Then
            statusTextBox5.BackColor = Color.Red
            St_accountTextBox.BackColor = Color.Red
        Else
            statusTextBox5.BackColor = Color.LightGreen
            St_accountTextBox.BackColor = Color.LightGreen
        End If
        Try
            ' Only a strictly positive balance is green, so zero and negatives show red; Val stops
            ' at the first non-numeric character of the text.
            If Val(Me.mandeh_hesab_tb_side.Text) > 0 Then
                mandeh_hesab_tb_side.BackColor = Color.LightGreen
                mandeh_hesab_tb_top.BackColor = Color.LightGreen
            Else
                mandeh_hesab_tb_side.BackColor = Color.Red
                mandeh_hesab_tb_top.BackColor = Color.Red
            End If
            ' The picture is cleared so an image from the previous customer is not shown with the
            ' new one.
            PictureBox1.Image = Nothing
        Catch r As Exception

        End Try

        Try
            ' The minimum is read per customer under the key "cu_num_" plus TextBox4's text, with
            ' "0" as the default when nothing is stored.
            min_mablaq_tb.Value = major.dt_compute_to_double(major.form_stt_reader("account_min_balance", "cu_num_" & TextBox4.Text, "0", "main_balance_min.mdf"))


        Catch gg As Exception

        End Try


    End Sub
    Private Sub Button1_Click_2(sender As System.Object, e As System.EventArgs)

        Try
            Dim tut_add As String = major.pathh("\data\help\movie\data\tutorial\1003\1.wmv")
            If File.Exists(tut_add) = True Then
                major.movie_player(tut_add)
            Else
                MsgBox("کاربر گرامی: فایل راهنما وجود ندارد یا حذف شده ویا نصب نشده است", MsgBoxStyle.Information)
            End If
        Catch ee As Exception
            major.msg(ee.ToString)
        End Try
    End Sub

    Private Sub Button4_Click_1(sender As System.Object, e As System.EventArgs)

        Try
            Dim tut_add As String = major.pathh("\data\help\movie\data\tutorial\1003\2.wmv")
            If File.Exists(tut_add) = True Then
                major.movie_player(tut_add)
            Else
                MsgBox("کاربر گرامی: فایل راهنما وجود ندارد یا حذف شده ویا نصب نشده است", MsgBoxStyle.Information)
            End If
        Catch ee As Exception
            major.msg(ee.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Before opening variz_bardasht it writes the account number, the balance and "first-last"
    ''' name through major.temp_*_write under soft_title, then reloads the ledger. The early returns
    ''' hide msg_Panel3 themselves because the trailing Hide is skipped.
    ''' </summary>
    Private Sub f2Button2_Click(sender As System.Object, e As System.EventArgs) Handles m_2_1_1.Click
        Try

            msg_Panel3.Show()
            msg_Panel3.Refresh()
            If St_accountTextBox.Text.Contains("باز") = False Then
                MsgBox("کاربر گرامی : این حساب باز نیست وامکان واریز وبرداشت ندارد", MsgBoxStyle.Information, "خطا")
                msg_Panel3.Hide()
                Return
            End If
            major.temp_integer_write(Val(Me.account_num_tb.Text).ToString, soft_title)
            ' Commas inserted by FormatNumber are removed first; otherwise Val("1,234,567") would
            ' stop at the comma and give 1.
            major.temp_integer2_write(Val(Me.mandeh_hesab_tb_top.Text.Replace(",", "")).ToString, soft_title)
            Dim first_name As String = customer_fnameTextBox10.Text
            Dim last_name As String = customer_lname_tb.Text

            major.temp_string_write(first_name & "-" & last_name, soft_title)
            ' The stored account number is read back, and a negative value stops before the dialog
            ' opens.
            If major.temp_integer_read(soft_title) < 0 Then
                msg_Panel3.Hide()
                MsgBox("کاربر گرامی : ابتدا باید مشتری را انتخاب نمایید", MsgBoxStyle.Information)
                Return
            End If
            variz_bardasht.ShowDialog()
            customer_data_loader(d, dd)


        Catch t As Exception
            major.msg(t.ToString)
        End Try
        ' Dispose is outside the Try, so it also runs after an exception thrown inside the dialog
        ' or the reload.
        variz_bardasht.Dispose()
        msg_Panel3.Hide()
    End Sub

    Private Sub f3Button8_Click(sender As System.Object, e As System.EventArgs) Handles m_2_1_2.Click

        ' Same open-account guard as f2Button2_Click; after daryafti_cheque closes, the ledger
        ' reloads over d..dd.
        If St_accountTextBox.Text.Contains("باز") = False Then
            MsgBox("کاربر گرامی : این حساب باز نیست وامکان واریز وبرداشت ندارد", MsgBoxStyle.Information, "خطا")
            msg_Panel3.Hide()
            Return
        End If
        Try
            daryafti_cheque.ShowDialog()
            customer_data_loader(d, dd)
        Catch t As Exception
            major.msg(t.ToString)
        End Try

        daryafti_cheque.Dispose()

    End Sub

    Private Sub f4Button9_Click(sender As System.Object, e As System.EventArgs) Handles m_2_1_3.Click
        ' Same guard and reload pattern as f3Button8_Click, for cheque_out_mine.
        If St_accountTextBox.Text.Contains("باز") = False Then
            MsgBox("کاربر گرامی : این حساب باز نیست  وامکان واریز وبرداشت ندارد", MsgBoxStyle.Information, "خطا")
            msg_Panel3.Hide()
            Return
        End If
        Try
            cheque_out_mine.ShowDialog()
            customer_data_loader(d, dd)
        Catch t As Exception
            major.msg(t.ToString)
        End Try
        cheque_out_mine.Dispose()
    End Sub

    Private Sub Panel4_EnabledChanged(sender As Object, e As System.EventArgs) Handles Panel4.EnabledChanged
        Try
            ' Panel3 is shown exactly while Panel4 is enabled.
            Panel3.Visible = Panel4.Enabled

        Catch r As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking this opens the custom-range panel and clears the preset radios; their handlers act
    ''' only on Checked = True, so clearing them does not reload.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel6.Visible = CheckBox2.Checked
        If CheckBox2.Checked = True Then
            rb_all.Checked = False
            rb_pre_month.Checked = False
            rb_pre_week.Checked = False
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Panel6.Hide()
    End Sub

    Private Sub rb_all_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rb_all.CheckedChanged
        If rb_all.Checked = True Then
            CheckBox2.Checked = False
            ' Full span from the fixed start date to today, stored in d and dd before loading.
            d = "1301/01/01"
            dd = major.current_date_read("olampus")
            customer_data_loader(d, dd)
        End If
    End Sub

    Private Sub rb_pre_week_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rb_pre_week.CheckedChanged
        If rb_pre_week.Checked = True Then

            ' Seven days back from the value of current_date_read, up to that same day. Clearing
            ' CheckBox2 hides the custom-range panel.
            d = major.date_add(major.current_date_read("olampus"), -7)
            dd = major.current_date_read("olampus")
            CheckBox2.Checked = False
            customer_data_loader(d, dd)
        End If
    End Sub

    Private Sub rb_pre_month_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rb_pre_month.CheckedChanged
        If rb_pre_month.Checked = True Then
            ' Same as the weekly range, but thirty days back.
            d = major.date_add(major.current_date_read("olampus"), -30)
            dd = major.current_date_read("olampus")
            CheckBox2.Checked = False
            customer_data_loader(d, dd)
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' d and dd are set to the full span whether the box is checked or cleared. When cleared,
        ' the date boxes are emptied, but d and dd keep the full span until Button3 copies new
        ' text into them.
        d = "1301/01/01"
        dd = major.current_date_read("olampus")
        If CheckBox3.Checked = True Then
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

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ' The typed text is used as-is for the range; no date check happens here before the query.
        d = date_textbox.Text
        dd = MaskedTextBox1.Text
        customer_data_loader(d, dd)
    End Sub

    ''' <summary>
    ''' The date labels are fetched from dc's controls before ShowDialog, and their Text is read
    ''' only after an OK result. The typed table is filled for this account and range, written to
    ''' XML, and shown through print_select. The same pattern repeats in the next two list reports.
    ''' </summary>
    Private Sub لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem.Click
        Dim rb1t As String
        Dim rb2t As String
        Dim date_from As Label = New Label
        Dim date_to As Label = New Label

        Dim new_chequ As New cyvoroTableAdapters.out_cheque_khodemanTableAdapter

        date_from = dc.Controls.Item("date_from")
        date_to = dc.Controls.Item("date_to")
        dc.ShowDialog()
        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            rb1t = date_from.Text
            rb2t = date_to.Text

            major.show_hide_progress(1)
            Try
                ' The argument 1 is passed alongside the account number and range; an empty result
                ' shows a message and returns early.
                new_chequ.FillBy_fcode_datee(Cyvoro.out_cheque_khodeman, Val(account_num_tb.Text), 1, rb1t, rb2t)
                If Cyvoro.out_cheque_khodeman.Rows.Count = 0 Then
                    ' Hidden here because the Return skips the trailing show_hide_progress(2).
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری چک پرداختی ثبت نشده است", MsgBoxStyle.Information)
                    Return
                End If

                Dim print_sel_frm As New olampus_ns.print_select()
                rb1t = "از: " & rb1t & " تا: " & rb2t
                rb2t = "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text
                print_sel_frm.Tag = Cyvoro.out_cheque_khodeman.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@لیست چک های پرداختی به مشتری @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & rb1t & "@" & rb2t & "@" & "ش حساب: " & account_num_tb.Text & "@True@ASC,num"
                major.grid_print_data_to_xml(Cyvoro, Cyvoro.out_cheque_khodeman.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

                ' Progress is hidden before the modal dialog so it does not stay on screen while
                ' the user chooses a print option.
                major.show_hide_progress(2)
                print_sel_frm.ShowDialog()

            Catch r As Exception
                major.show_hide_progress(2)
                major.msg(r.ToString)
            End Try
            major.show_hide_progress(2)
        End If

    End Sub

    Private Sub لیستچکهایدریافتیازمشتریToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles لیستچکهایدریافتیازمشتریToolStripMenuItem.Click
        Dim rb1t As String
        Dim rb2t As String
        Dim date_from As Label = New Label
        Dim date_to As Label = New Label

        Dim new_chequ As New cyvoroTableAdapters.new_checkTableAdapter

        date_from = dc.Controls.Item("date_from")
        date_to = dc.Controls.Item("date_to")
        dc.ShowDialog()
        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            rb1t = date_from.Text
            rb2t = date_to.Text

            major.show_hide_progress(1)
            Try
                ' Filled for incoming cheques with "variz" as the first filter value; the rest
                ' follows the outgoing cheque report.
                new_chequ.FillBy_fcode_datee(Cyvoro.new_check, "variz", Val(account_num_tb.Text), rb1t, rb2t)

                If Cyvoro.new_check.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری چک دریافتی ثبت نشده است", MsgBoxStyle.Information)
                    Return
                End If
                Dim print_sel_frm As New olampus_ns.print_select()
                rb1t = "از: " & rb1t & " تا: " & rb2t
                rb2t = "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text
                print_sel_frm.Tag = Cyvoro.new_check.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@لیست چک های دریافتی از مشتری @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & rb1t & "@" & rb2t & "@" & "ش حساب: " & account_num_tb.Text & "@True@ASC,num"

                major.grid_print_data_to_xml(Cyvoro, Cyvoro.new_check.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

                major.show_hide_progress(2)
                print_sel_frm.ShowDialog()


            Catch r As Exception
                major.show_hide_progress(2)
                major.msg(r.ToString)
            End Try
            major.show_hide_progress(2)
        End If

    End Sub

    ''' <summary>
    ''' Loads the .mrt layout with Stimulsoft, sets the company name and d/dd captions on named text
    ''' components, registers the whole Cyvoro dataset and shows the report. It reflects the range
    ''' last loaded, not a freshly chosen one.
    ''' </summary>
    Private Sub گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem.Click
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information)
            Return
        End If
        Dim sa_name As Stimulsoft.Report.Components.StiText = New Stimulsoft.Report.Components.StiText()


        major.show_hide_progress(1)
        Try

            StiReport1.Load(major.pathh("\data\rep\karkard_hesab_all_la.mrt"))

            CType(StiReport1.GetComponentByName("sa_name"), Stimulsoft.Report.Components.StiText).Text = major.company_name_read("olampus")
            CType(StiReport1.GetComponentByName("start_date_tb"), Stimulsoft.Report.Components.StiText).Text = "از تاریخ: " & d
            CType(StiReport1.GetComponentByName("end_date_tb"), Stimulsoft.Report.Components.StiText).Text = "تا تاریخ: " & dd
            StiReport1.RegData(Cyvoro)

            major.show_hide_progress(2)
            StiReport1.Show(True)

        Catch r As Exception
            major.msg(r.ToString)
        End Try
        major.show_hide_progress(2)


    End Sub
    Private Sub لیستواریزوبرداشتهاینقدیToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles لیستواریزوبرداشتهاینقدیToolStripMenuItem.Click
        Dim rb1t As String
        Dim rb2t As String
        Dim date_from As Label = New Label
        Dim date_to As Label = New Label

        Dim new_chequ As New cyvoroTableAdapters.givtakeTableAdapter

        date_from = dc.Controls.Item("date_from")
        date_to = dc.Controls.Item("date_to")
        dc.ShowDialog()
        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            rb1t = date_from.Text
            rb2t = date_to.Text

            major.show_hide_progress(1)
            Try
                ' Filled by account and range, then passed to dt_datatable_merger with "num ASC"
                ' before the emptiness check.
                new_chequ.FillBy_date(Cyvoro.givtake, Val(account_num_tb.Text), rb1t, rb2t)
                major.dt_datatable_merger(Cyvoro.givtake, "num ASC", "")
                If Cyvoro.givtake.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری واریز و برداشت نقدی ثبت نشده است", MsgBoxStyle.Information)
                    Return
                End If
                Dim print_sel_frm As New olampus_ns.print_select()
                rb1t = "از: " & rb1t & " تا: " & rb2t
                rb2t = "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text
                print_sel_frm.Tag = Cyvoro.givtake.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@لیست واریز و برداشت های نقد مشتری @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & rb1t & "@" & rb2t & "@" & "ش حساب: " & account_num_tb.Text & "@True@ASC,num"

                major.grid_print_data_to_xml(Cyvoro, Cyvoro.givtake.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

                major.show_hide_progress(2)
                print_sel_frm.ShowDialog()


            Catch r As Exception
                major.show_hide_progress(2)
                major.msg(r.ToString)
            End Try
            major.show_hide_progress(2)
        End If

    End Sub
    Private Sub گزارشکارکردحسابمشتریToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles گزارشکارکردحسابمشتریToolStripMenuItem.Click
        ' Uses the rows already loaded in gh_customer and the d/dd captions; the XML is written
        ' after dt_datatable_merger is called with "[datee] ASC", and the Tag asks for sorting by
        ' radif.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information)
            Return
        End If
        major.dt_datatable_merger(Cyvoro.gh_customer, "[datee] ASC", "")
        Dim pr_frm As olampus_ns.print_select = New olampus_ns.print_select()
        pr_frm.Tag = Cyvoro.gh_customer.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ گزارش کارکرد حساب مشتریان @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & "از: " & d & " تا: " & dd & "@" & "نام: " & customer_lname_tb.Text & "_" & customer_fnameTextBox10.Text & "@" & "ش حساب: " & account_num_tb.Text & "@True@ASC,radif"
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.gh_customer.TableName)
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        pr_frm.ShowDialog()
    End Sub


    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Try
            ' Loads a customer_info attachment for the number in num_TextBox3. Each of the three
            ' picture buttons passes a different label as the third argument.
            PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", num_TextBox3.Text, "نمون")

        Catch r6 As Exception
            major.msg(r6.ToString)
        End Try
    End Sub

    Private Sub p1Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click

        Try

            PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", num_TextBox3.Text, "عکس متقا")

        Catch r6 As Exception
            major.msg(r6.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Wired to Customer_listBindingSource, so moving to another customer recolors the boxes and
    ''' reloads the minimum balance.
    ''' </summary>
    Private Sub Customer_infoBindingSource_CurrentChanged(sender As Object, e As System.EventArgs) Handles Customer_listBindingSource.CurrentChanged
        Try
            validatte()

        Catch r As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handling DataError, even with an empty body, stops DataGridView from showing its default
    ''' error dialog for bad cell values.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    Private Sub f8Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Opens the reps report menu at Button11; F8 reaches it through me_KeyDown.
        major.button_context_menu(Button11, reps)
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Try
            PictureBox1.Image = oranus_att.public_objects.att_selectable_loader("customer_info", num_TextBox3.Text, "مهر")

        Catch r6 As Exception
            major.msg(r6.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' With auto_change_pic_cb checked, the picture loads on the next Timer1 tick instead of inside
    ''' the cell-change event. If starting the timer throws, auto mode is switched off.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        Try
            If auto_change_pic_cb.Checked = True Then

                Timer1.Start()

            End If

        Catch r As Exception
            auto_change_pic_cb.Checked = False
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Stopped first so each start gives a single load through p1Button10_Click.
        Timer1.Stop()
        p1Button10_Click(sender, e)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        major.button_context_menu(Button1, help_cmenu)
    End Sub

    Private Sub روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Click
        ' Each help item plays a tutorial video whose path major.pathh builds under the data
        ' folder.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p1p_3_1_vb_naqd.wmv"))

    End Sub

    Private Sub نکاتتکمیلیToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles نکاتتکمیلیToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p2p_3_2_vb_reports.wmv"))
    End Sub

    Private Sub روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p3p_3_3_vb_take_cheque.wmv"))
    End Sub

    Private Sub روشپرداختچکخودمانبهمشتریToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles روشپرداختچکخودمانبهمشتریToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p4p_3_4_vb_give_cheque.wmv"))
    End Sub

    Private Sub روشثبتچکهایبرگشتیمشتریانToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles روشثبتچکهایبرگشتیمشتریانToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p5p_3_5_vb_bargasht_cheque_daryafti.wmv"))
    End Sub

    Private Sub روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p10p_3_11_vb_out_cheque_sarresid_list.wmv"))
    End Sub

    Private Sub روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p11p_3_12_vb_in_cheque_sarresid_list.wmv"))
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles m_2_1_4.Click
        ' The account number reaches min_balance through its Tag, set before the dialog is shown.
        min_balance.Tag = account_num_tb.Text
        min_balance.ShowDialog()
    End Sub
End Class
