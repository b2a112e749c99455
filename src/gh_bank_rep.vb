''' <summary>
''' Builds a bank activity report for a date range, optionally limited to one bank code, in the
''' typed table Cyvoro.gh_bank shown by DataGridView2. F9 (Button1) checks the dates, then
''' customer_data_loader merges four query results into that table, sorts and numbers them, and
''' sum_calc totals them; sum_calc must run after the load because it reads the filled table. F8
''' (Button2) writes the table to XML and opens a print dialog configured through its Tag string.
''' Grid layout is loaded on Load and saved on FormClosing under the form's Name, and errors in
''' either step are ignored.
''' </summary>
Public Class gh_bank_rep
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Saving comes before Dispose so the grid still exists when its layout is read.
            public_objects.major.grid_sett_saver(Me.DataGridView2, Me.Name)
        Catch ex As Exception

        End Try

        Try
            MyBase.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case (e.KeyCode)
            Case (Keys.Escape)
                Me.Close()
            Case (Keys.F8)
                f8Button2_Click(sender, e)
            Case (Keys.F9)
                f9Button1_Click(sender, e)
        End Select
    End Sub

    Private Sub vam_total_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Binds the grid to gh_bank through Gh_bankBindingSource, so later changes to the
            ' table show without rebinding.
            public_objects.major.grid_sett_loader(Me.DataGridView2, Me.Name, Me.Cyvoro.gh_bank, True, Me.Gh_bankBindingSource)
            ' "n0" shows whole numbers with group separators, so 1234567.8 appears as 1,234,568.
            Me.DataGridView2.Columns.Item("bedehkar").DefaultCellStyle.Format = "n0"
            Me.DataGridView2.Columns.Item("bestankar").DefaultCellStyle.Format = "n0"

            ' FireOnAnyChange makes these totals raise change events whenever sum_calc assigns
            ' them.
            mandeh_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            bed_sum_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            bes_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        Catch ex As Exception

        End Try
        main.msg_panelPanel3.Hide()
    End Sub

    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.DataGridView2.Rows.Count.Equals(0) Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
        Else
            Dim print_select_form As New olampus_ns.print_select
            Dim d1 As String = "از تاریخ: " & Me.from_date.Text
            Dim d2 As String = "تا تاریخ: " & Me.to_date.Text
            Dim db_date As String = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
            Dim Report_gruop_top_name As String = "گزارش کارگرد بانک "
            ' The print dialog reads this "@"-separated string: table name, filter, connection
            ' string, title, permission flag plus "37", both date labels, report date, a flag and
            ' the sort order.
            print_select_form.Tag = Me.Cyvoro.gh_bank.TableName & "@num<1100" & "@" & My.Settings.mainConnectionString & "@" & Report_gruop_top_name & "@p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & d1 & "@" & d2 & "@" & db_date & "@True@ASC,num"
            ' The data must be written before ShowDialog, because the print form runs modally and
            ' uses it.
            public_objects.major.grid_print_data_to_xml(Me.Cyvoro, Me.Cyvoro.gh_bank.TableName)
            public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
            print_select_form.ShowDialog()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.from_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
        Me.to_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
    End Sub

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If either date fails the mask check, the whole load is skipped and the grid keeps its
        ' old rows.
        If Not public_objects.major.date_mask_is_full(Me.from_date.Text) Or Not public_objects.major.date_mask_is_full(Me.to_date.Text) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
        Else
            ' Val reads only the leading number, so an empty bank code gives 0. RadioButton1
            ' checked means all banks, and then the code is ignored.
            customer_data_loader(Me.from_date.Text, Me.to_date.Text, CInt(Val(Me.bank_code_tb.Text)), Me.RadioButton1.Checked, CheckBox2.Checked)
            Me.sum_calc()
            Try
                ' The column exists only after a load has filled the table, so a failure here is
                ' ignored.
                Me.DataGridView2.Columns("sanad_numm_variz").Visible = False
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' d1 and d2 are compared as text in BETWEEN. With all_sandoq false, sandoq_num 5 and show_zero
    ''' false, q1 becomes the date test AND ([sandoq_num]=5) AND ([bedehkar]&gt;0 OR
    ''' [bestankar]&gt;0).
    ''' </summary>
    Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String, ByVal sandoq_num As Integer, ByVal all_sandoq As Boolean, ByVal show_zero As Boolean)
        public_objects.major.show_hide_progress(1, "در حال پردازش اطلاعات")

        ' Clearing first keeps rows from an earlier run out of the merge.
        Me.Cyvoro.gh_bank.Clear()
        Try
            Dim q1 As String
            If all_sandoq Then
                q1 = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "')"
            Else
                q1 = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "')" & " AND " & "([sandoq_num]=" & sandoq_num.ToString & ")"
            End If
            If show_zero Then
                q1 &= " AND " & "([bedehkar]=0 OR [bestankar]=0)"
            Else
                q1 &= " AND " & "([bedehkar]>0 OR [bestankar]>0)"
            End If

            Me.Cyvoro.gh_bank.Merge(public_objects.major.sql_table_return_query("gh_bank_first_mojoodi", "gh_bank_first_mojoodi.*", q1, My.Settings.mainConnectionString))
            Me.Cyvoro.gh_bank.Merge(public_objects.major.sql_table_return_query("gh_bank_bardasht_naqdi", "gh_bank_bardasht_naqdi.*", q1, My.Settings.mainConnectionString))
            Me.Cyvoro.gh_bank.Merge(public_objects.major.sql_table_return_query("gh_bank_variz_naqdi", "gh_bank_variz_naqdi.*", q1, My.Settings.mainConnectionString))
            ' The cheque rows go through dt_column_changer with the two amount column names before
            ' they are merged with the other three sources.
            Me.Cyvoro.gh_bank.Merge(public_objects.major.dt_column_changer(public_objects.major.sql_table_return_query("gh_cu_out_cheque", "gh_cu_out_cheque.*", q1, My.Settings.mainConnectionString), "bedehkar", "bestankar"))
        Catch ex As Exception
            ' Each catch hides the progress display before showing the message, so it does not
            ' stay on screen while the error is read.
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try

        Try
            ' Applies the "datee ASC" order, so the numbering below follows date order.
            public_objects.major.dt_datatable_merger(Me.Cyvoro.gh_bank, "datee ASC", "")
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try

        Try
            For i As Integer = 0 To Me.Cyvoro.gh_bank.Rows.Count - 1
                ' Row numbers restart at 1 on every load; with 3 rows, radif becomes 1, 2 and 3.
                Me.Cyvoro.gh_bank.Rows(i).Item("radif") = i + 1
            Next
            ' Accepting changes leaves the renumbered rows unmarked as edits.
            Me.Cyvoro.gh_bank.AcceptChanges()
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try
        Me.row_countt.Text = "تعداد ردیف: " & Me.Cyvoro.gh_bank.Rows.Count.ToString
        public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            ' When checked, the range runs from a fixed early date to the current date, and the
            ' date controls are locked.
            Me.from_date.Text = "1301/01/01"
            Me.to_date.Text = public_objects.major.current_date_read("olampus")
            Me.from_date.Enabled = False
            Me.to_date.Enabled = False
            Me.Button4.Enabled = False
        Else
            Me.from_date.Text = "1300/00/00"
            Me.to_date.Text = "1300/00/00"
            Me.from_date.Enabled = True
            Me.to_date.Enabled = True
            Me.Button4.Enabled = True
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The bank selection panel is usable only while RadioButton2 is checked.
        Me.Panel5.Enabled = Me.RadioButton2.Checked
    End Sub
    Sub sum_calc()
        Try
            ' bed_sum_tb takes the sum of bestankar and bes_sum the sum of bedehkar;
            ' dt_compute_to_double converts the Compute result to a number.
            Me.bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Me.Cyvoro.gh_bank.Compute("Sum(bestankar)", ""))
            Me.bes_sum.Value = public_objects.major.dt_compute_to_double(Me.Cyvoro.gh_bank.Compute("Sum(bedehkar)", ""))
            ' For example, bedehkar totalling 500 and bestankar 300 gives 200, which is greater
            ' than zero and selects the second label. The three tests below cover negative,
            ' positive and zero.
            Me.mandeh_sum.Value = Me.bes_sum.Value - Me.bed_sum_tb.Value
            If Me.mandeh_sum.Value < 0 Then
                Me.tashkhis_tb.Text = "تشخیص : بد"
            End If
            If Me.mandeh_sum.Value > 0 Then
                Me.tashkhis_tb.Text = "تشخیص : بس"
            End If
            If Me.mandeh_sum.Value = 0 Then
                Me.tashkhis_tb.Text = "تشخیص : برابر"
            End If

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            bank_select.ShowDialog()
            If bank_select.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Val then CStr normalises the picked code, so "12abc" is stored as "12".
                bank_code_tb.Text = CStr(Val(bank_select.bank_code.Text))
                bank_name.Text = bank_select.bank_name.Text
                account_num.Text = bank_select.acc_num_TextBox.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The path is passed through pathh before the video is played.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1011\p1p_6_10_reps_bank_karkard.wmv"))
    End Sub
End Class
