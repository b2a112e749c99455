''' <summary>
''' Builds a daily journal report for a date range inside the Cyvoro dataset and shows it in
''' DataGridView2. F9 or Button1 checks both dates, then customer_data_loader clears
''' gh_rooznameh_asli and merges rows from many source tables that pass one shared filter. It then
''' orders and numbers the rows, and sum_calc totals the bedehkar and bestankar columns into the
''' three sum boxes. F8 or Button2 exports the same table and opens print_select with an '@'-joined
''' descriptor in its Tag. Grid layout is restored on Load and saved on closing under Me.Name.
''' </summary>
Public Class gh_rooznameh_rep
    ''' <summary>
    ''' Errors from saving the layout or disposing are swallowed, so neither step can stop the form
    ''' from closing.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            public_objects.major.grid_sett_saver(DataGridView2, Me.Name)
        Catch ex As Exception

        End Try
        Try
            MyBase.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The KeyEventArgs is passed on as the EventArgs the button handlers expect, so each key
        ' acts exactly like a click.
        Select Case e.KeyCode
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                f9Button1_Click(sender, e)
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' The columns must exist before their formats are set, so this call comes first. If
            ' any step here throws, the rest of the Try is skipped.
            public_objects.major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro.gh_rooznameh_asli, True, Gh_rooznamehBindingSource)
            ' "n0" shows the amounts with group separators and no decimal places.
            DataGridView2.Columns("bedehkar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("bestankar").DefaultCellStyle.Format = "n0"

            mandeh_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.OnAnyChange
            bed_sum_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.OnAnyChange
            bes_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.OnAnyChange
        Catch ex As Exception

        End Try
        ' This sits outside the Try, so the main form's panel is hidden even when the grid setup
        ' fails.
        My.Forms.main.msg_panelPanel3.Hide()
    End Sub

    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty grid ends the print path before anything is exported.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim frm3 As New olampus_ns.print_select
        Dim c As String = "از تاریخ: " + from_date.Text
        Dim d As String = "تا تاریخ: " + to_date.Text
        Dim rep_date As String = "تاریخ گزارش: " + public_objects.major.current_date_read("olampus")
        Dim af As String = "گزارش عملکرد و فعالیت های روزانه صندوق "

        ' The fields are positional and split by '@': table name, row filter, connection string,
        ' title, "p", and the permission value joined directly to "37" with no separator. After
        ' those come the two date labels, the report date, "True" and the sort "ASC,radif".
        frm3.Tag = Cyvoro.gh_rooznameh_asli.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@" + af + "@p@" + public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString + "37@" + c + "@" + d + "@" + rep_date + "@True@ASC,radif"
        ' The table is written to XML before the dialog opens, so the dialog works with the rows
        ' currently loaded.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.gh_rooznameh_asli.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        frm3.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both ends are set to today, giving a one-day range.
        from_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
        to_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
    End Sub

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If either date fails the mask check, the method returns before the table is cleared, so
        ' the previous results stay on screen.
        If (Not public_objects.major.date_mask_is_full(from_date.Text) Or Not public_objects.major.date_mask_is_full(to_date.Text)) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        customer_data_loader(from_date.Text, to_date.Text, CheckBox2.Checked)
        sum_calc()
        Try
            ' These columns exist only once data is bound, so a missing column is ignored.
            DataGridView2.Columns("sanad_numm_variz").Visible = False
            DataGridView2.Columns("variz_type").Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String, ByVal show_zero As Boolean)

        public_objects.major.show_hide_progress(1, "در حال پردازش اطلاعات")
        ' Clearing first stops repeated loads from stacking up rows. If a merge throws, the table
        ' keeps only the sources merged before it.
        Cyvoro.gh_rooznameh_asli.Clear()
        Try

            ' The dates are compared as text, inclusive at both ends. This orders correctly only
            ' for fixed-width yyyy/mm/dd values; for example, "1402/01/01" to "1402/01/31"
            ' includes both days.
            Dim ff1 As String = "([datee] BETWEEN  '" + d1 + "'  AND  '" + d2 + "')"

            ' The two branches overlap. A row with bedehkar 0 and bestankar 500 passes both
            ' filters, and a row with both at 0 passes only the show_zero filter.
            If show_zero Then
                ff1 = ff1 + " AND ([bedehkar]=0 OR [bestankar]=0)"
            Else
                ff1 = ff1 + " AND ([bedehkar]>0 OR [bestankar]>0)"
            End If

            ' Every source uses the same filter ff1. If gh_rooznameh_asli has a primary key, Merge
            ' combines rows with equal keys instead of adding them.
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_cu_variz", "gh_cu_variz.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_cu_bardasht", "gh_cu_bardasht.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_cu_out_cheque", "gh_cu_out_cheque.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_cu_new_check", "gh_cu_new_check.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_cu_vam_variz", "gh_cu_vam_variz.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_hazineh", "gh_hazineh.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_daramad", "gh_daramad.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_vam", "gh_vam.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_dirkard", "gh_dirkard.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_aqsat", "gh_aqsat.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_karmozd", "gh_karmozd.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_karmozd_yekja", "gh_karmozd_yekja.*", ff1, My.Settings.mainConnectionString))
            ' Unlike the other sources, the opening-balance tables pass through dt_column_changer
            ' with the two amount column names before merging. The returned value is cast back to
            ' DataTable.
            Cyvoro.gh_rooznameh_asli.Merge(CType(public_objects.major.dt_column_changer(public_objects.major.sql_table_return_query("gh_bank_first_mojoodi", "gh_bank_first_mojoodi.*", ff1, My.Settings.mainConnectionString), "bedehkar", "bestankar"), DataTable))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_bank_bardasht_naqdi", "gh_bank_bardasht_naqdi.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(public_objects.major.sql_table_return_query("gh_bank_variz_naqdi", "gh_bank_variz_naqdi.*", ff1, My.Settings.mainConnectionString))
            Cyvoro.gh_rooznameh_asli.Merge(CType(public_objects.major.dt_column_changer(public_objects.major.sql_table_return_query("gh_sandoq_first_mojoodi", "gh_sandoq_first_mojoodi.*", ff1, My.Settings.mainConnectionString), "bedehkar", "bestankar"), DataTable))

        Catch ex As Exception
            ' On failure the progress display is closed and the exception text is shown, but the
            ' method goes on with whatever rows were merged.
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try
        Try
            DataGridView2.Columns("tedad_rooz_dirkard_count").Visible = False
        Catch ex As Exception
        End Try
        Try
            ' The radif numbering below follows whatever row order the table has after this call
            ' with "datee ASC".
            public_objects.major.dt_datatable_merger(Cyvoro.gh_rooznameh_asli, "datee ASC", "")
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try
        Try
            For i As Integer = 0 To Cyvoro.gh_rooznameh_asli.Rows.Count - 1
                ' Rows are numbered 1 to n in their current order; for three rows radif becomes 1,
                ' 2, 3.
                Cyvoro.gh_rooznameh_asli.Rows(i)("radif") = (i + 1)
            Next
            ' AcceptChanges marks the renumbered rows as unchanged, so the numbering is not left
            ' as pending edits.
            Cyvoro.gh_rooznameh_asli.AcceptChanges()
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try
        row_countt.Text = "تعداد اسناد: " + Cyvoro.gh_rooznameh_asli.Rows.Count.ToString
        public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub

    Public Sub sum_calc()
        Try
            ' The Compute result goes through dt_compute_to_double before it is assigned, covering
            ' the case where the table has no rows.
            bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.gh_rooznameh_asli.Compute("Sum(bedehkar)", ""))
            bes_sum.Value = public_objects.major.dt_compute_to_double(Cyvoro.gh_rooznameh_asli.Compute("Sum(bestankar)", ""))
            ' The remainder is bestankar minus bedehkar. For example, bedehkar 500 and bestankar
            ' 800 give 300, so the positive branch below sets the label.
            mandeh_sum.Value = bes_sum.Value - bed_sum_tb.Value

            ' Exactly one of the three conditions holds for any value, so the label always matches
            ' the sign of the remainder.
            If (mandeh_sum.Value < 0) Then tashkhis_tb.Text = "تشخیص : بد"
            If (mandeh_sum.Value > 0) Then tashkhis_tb.Text = "تشخیص : بس"
            If (mandeh_sum.Value = 0) Then tashkhis_tb.Text = "تشخیص : برابر"
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' Checking the box sets a fixed range from "1301/01/01" to today and locks the date
            ' inputs and the today button.
            from_date.Text = "1301/01/01"
            to_date.Text = public_objects.major.current_date_read("olampus")
            from_date.Enabled = False
            to_date.Enabled = False
            Button4.Enabled = False
        Else
            ' Unchecking puts both dates back to "1300/00/00" and unlocks the inputs.
            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"
            from_date.Enabled = True
            to_date.Enabled = True
            Button4.Enabled = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The tutorial path is resolved through pathh before it is handed to the player.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1017\p1p_7_5_reps_daily_rep.wmv"))
    End Sub
End Class
