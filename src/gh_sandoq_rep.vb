' Builds a cash-box activity report for a date range. It merges rows from many ledger tables into
' the typed table Cyvoro.gh_sandoq, which backs DataGridView2 through Gh_sandoqBindingSource. F9
' or Button1 checks the dates, then calls customer_data_loader and then sum_calc, so the debit,
' credit and balance totals always describe the rows just loaded. F8 or Button2 writes the grid
' data to XML and opens a print dialog, passing the report parameters through its Tag. Grid layout
' is loaded on Load and saved on closing under the form's Name.
Partial Public Class gh_sandoq_rep
    ''' <summary>
    ''' The grid layout is saved before Dispose, and each step's errors are swallowed so a failed
    ''' save never stops the form from closing.
    ''' </summary>
    Private Sub me_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            public_objects.major.grid_sett_saver(DataGridView2, Name)
        Catch ex As Exception
        End Try
        Try
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F8 and F9 call the same handlers as the print and load buttons, and Escape closes the
        ' form.
        Select Case e.KeyCode
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.F9
                f9Button1_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub

    Private Sub me_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The shared access query update runs before the grid layout is loaded or any data is
        ' filled.
        public_objects.sp1_access_query_update()

        Try
            public_objects.major.grid_sett_loader(DataGridView2, Name, Cyvoro.gh_sandoq, True, Gh_sandoqBindingSource)
            ' Format n0 shows the amounts with group separators and no decimal places.
            DataGridView2.Columns("bedehkar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("bestankar").DefaultCellStyle.Format = "n0"

            ' The three total boxes are set to raise value-change events on any change, not only
            ' after validation.
            mandeh_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            bed_sum_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            bes_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange

        Catch ex As Exception
        End Try


        ' The cash-box list is filled separately, so a failure here shows the error but leaves the
        ' grid setup above in place.
        Try
            SandoqTableAdapter.Fill(Cyvoro.sandoq)
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try



        main.msg_panelPanel3.Hide()
    End Sub

    Private Sub f8Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An empty grid stops printing before any XML or dialog work is done.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Return
        End If

        Dim frm As New olampus_ns.print_select
        Dim dtp1 As String = "از تاریخ: " & from_date.Text
        Dim dtp2 As String = "تا تاریخ: " & to_date.Text
        Dim current_date_go As String = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
        Dim report_title_go As String = "گزارش عملکرد و فعالیت های روزانه صندوق "

        ' Fields are joined with @ in a fixed order: table name, a fixed filter, connection
        ' string, title, a p flag, the permission result followed by 37, both date labels, and the
        ' report date. The print form receives this order through its Tag, so changing the order
        ' changes what it receives.
        frm.Tag = Cyvoro.gh_sandoq.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & report_title_go & "@p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & dtp1 & "@" & dtp2 & "@" & current_date_go

        ' The current rows are written to XML before the dialog opens, so the dialog has the data
        ' it needs when shown.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.gh_sandoq.TableName)

        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        frm.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Both ends of the range are set to the current date, which gives a one-day report.
        from_date.Text = (public_objects.major.current_date_read(public_objects.soft_title))
        to_date.Text = (public_objects.major.current_date_read(public_objects.soft_title))
    End Sub

    Private Sub f9Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Or evaluates both checks, and the report runs only when both date masks are full.
        If public_objects.major.date_mask_is_full(from_date.Text) = False Or public_objects.major.date_mask_is_full(to_date.Text) = False Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Return
        End If

        ' Val yields 0 for non-numeric label text. The cash-box number is only used when
        ' all_sandoq_rb is unchecked.
        Me.customer_data_loader(from_date.Text, to_date.Text, CInt(Val(sandoq_num_lbl.Text)), all_sandoq_rb.Checked, CheckBox2.Checked)

        sum_calc()

        Try
            ' These columns may not exist in the loaded layout, so any error from hiding them is
            ' ignored.
            DataGridView2.Columns("variz_type").Visible = False
            DataGridView2.Columns("sanad_numm_variz").Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills gh_sandoq from fourteen source tables using one WHERE condition, then renumbers the
    ''' rows and shows the count. Every source must have datee, sandoq_num, bedehkar and bestankar
    ''' columns for the condition to apply.
    ''' </summary>
    Sub customer_data_loader(d1 As String, d2 As String, sandoq_num As Integer, all_sandoq As Boolean, show_zero As Boolean)
        public_objects.major.show_hide_progress(1, "در حال پردازش اطلاعات")

        ' Clearing first makes each run replace the old rows instead of adding to them.
        Cyvoro.gh_sandoq.Clear()
        Try
            Dim load_sandoq_condition As String

            ' The dates are compared as text with BETWEEN, so both must use the same fixed mask.
            If all_sandoq Then
                load_sandoq_condition = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "')"
            Else
                load_sandoq_condition = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "') AND ([sandoq_num]=" & sandoq_num.ToString & ")"
            End If


            ' With show_zero, rows where either amount is zero are kept, otherwise rows where
            ' either amount is positive. For cash box 3 without zeros the condition ends with AND
            ' ([sandoq_num]=3) AND ([bedehkar]>0 OR [bestankar]>0).
            If show_zero Then
                load_sandoq_condition = load_sandoq_condition & " AND ([bedehkar]=0" & " OR " & "[bestankar]=0)"
            Else
                load_sandoq_condition = load_sandoq_condition & " AND ([bedehkar]>0" & " OR " & "[bestankar]>0)"
            End If


            ' An exception in any query skips the merges after it, but rows already merged stay in
            ' the table.
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_cu_variz", "gh_cu_variz.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_cu_bardasht", "gh_cu_bardasht.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_cu_new_check", "gh_cu_new_check.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_cu_vam_variz", "gh_cu_vam_variz.*", load_sandoq_condition, My.Settings.mainConnectionString))


            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_hazineh", "gh_hazineh.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_daramad", "gh_daramad.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_vam", "gh_vam.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_dirkard", "gh_dirkard.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_aqsat", "gh_aqsat.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_karmozd", "gh_karmozd.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_karmozd_yekja", "gh_karmozd_yekja.*", load_sandoq_condition, My.Settings.mainConnectionString))
            ' Opening-balance rows pass through dt_column_changer with bedehkar and bestankar
            ' before they are merged.
            Cyvoro.gh_sandoq.Merge(public_objects.major.dt_column_changer(public_objects.major.sql_table_return_query("gh_sandoq_first_mojoodi", "gh_sandoq_first_mojoodi.*", load_sandoq_condition, My.Settings.mainConnectionString), "bedehkar", "bestankar"))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_sa_bank_bardasht_naqdi", "gh_sa_bank_bardasht_naqdi.*", load_sandoq_condition, My.Settings.mainConnectionString))
            Cyvoro.gh_sandoq.Merge(public_objects.major.sql_table_return_query("gh_sa_bank_variz_naqdi", "gh_sa_bank_variz_naqdi.*", load_sandoq_condition, My.Settings.mainConnectionString))

        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try

        Try
            DataGridView2.Columns("tedad_rooz_dirkard_count").Visible = False
        Catch ex As Exception

        End Try

        Try
            ' The merged table is passed with the sort datee ASC, and the row numbering below
            ' follows the resulting row order.
            public_objects.major.dt_datatable_merger(Cyvoro.gh_sandoq, "datee ASC", "")
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try

        Try
            For i As Integer = 0 To Cyvoro.gh_sandoq.Rows.Count - 1
                ' radif becomes 1 to n in the current row order, and AcceptChanges then leaves the
                ' numbering as unchanged data.
                Cyvoro.gh_sandoq.Rows(i).Item("radif") = i + 1
            Next
            Cyvoro.gh_sandoq.AcceptChanges()
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try

        row_countt.Text = "تعداد اسناد: " & Cyvoro.gh_sandoq.Rows.Count.ToString
        public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' While checked, the range runs from this fixed start to today, and manual date entry
            ' and the today button are disabled.
            from_date.Text = "1301/01/01"
            to_date.Text = (public_objects.major.current_date_read("olampus"))

            from_date.Enabled = False
            to_date.Enabled = False
            Button4.Enabled = False
        Else
            ' Unchecking puts both date fields back to this fixed text and re-enables manual
            ' entry.
            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"

            from_date.Enabled = True
            to_date.Enabled = True
            Button4.Enabled = True
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' ComboBox1 is enabled only while RadioButton2 is checked.
        ComboBox1.Enabled = RadioButton2.Checked
    End Sub

    Sub sum_calc()
        Try
            ' Compute sums over all rows of the table, and dt_compute_to_double converts the
            ' result for the value box.
            bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.gh_sandoq.Compute("Sum(bedehkar)", ""))
            bes_sum.Value = public_objects.major.dt_compute_to_double(Cyvoro.gh_sandoq.Compute("Sum(bestankar)", ""))
            ' The balance is credit minus debit, and its sign picks the label. For example, debit
            ' 500 and credit 800 give 300, which is greater than zero, so the bes text is shown.
            mandeh_sum.Value = bes_sum.Value - bed_sum_tb.Value
            If mandeh_sum.Value < 0 Then tashkhis_tb.Text = "تشخیص : بد"
            If mandeh_sum.Value > 0 Then tashkhis_tb.Text = "تشخیص : بس"
            If mandeh_sum.Value = 0 Then tashkhis_tb.Text = "تشخیص : برابر"

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Plays the report's tutorial video from a path built by pathh.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1014\p2p_6_29_reps_sandoq_karkard.wmv"))

    End Sub
End Class
