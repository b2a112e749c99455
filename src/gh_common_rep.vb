''' <summary>
''' Shows a date-filtered financial report in a grid bound to Cyvoro.gh_rooznameh, whose source
''' query or queries are chosen by ComboBox1's index. A run (F9, the button, or a combo change when
''' form_type_lbl reads 0) clears the table, merges the matching query results, orders and numbers
''' the rows, then totals the debit and credit columns into three summary boxes. Printing (F8)
''' copies gh_rooznameh into the Cyvoro table named by table_name, exports it to XML and opens
''' print_select with an '@'-delimited Tag. Grid layout is loaded on Load and saved on close.
''' </summary>
Public Class gh_common_rep
    ''' <summary>
    ''' Path handed to major.movie_player by Button5; nothing in this class assigns it.
    ''' </summary>
    Public movie_fn As String
    ''' <summary>
    ''' Selects which Cyvoro table receives the report rows when printing; any value other than the
    ''' five checked in the print handler leaves the target table name empty.
    ''' </summary>
    Public table_name As String


    ''' <summary>
    ''' Saving the grid layout is wrapped separately so a failure there still lets the close and
    ''' dispose step run.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView2, Me.Name)
        Catch ex As Exception
        End Try
        Try
            ' A modal form's close is allowed to proceed; a modeless one is disposed here.
            If Modal Then e.Cancel = False Else Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shortcuts call the same handlers as the buttons, passing the KeyEventArgs through as their
    ''' EventArgs.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F8 : f8Button2_Click(sender, e)
            Case Keys.F9 : f9Button1_Click(sender, e)
            Case Keys.Escape : Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Everything sits in one Try, so the first failure (a missing column, or a Nothing Tag)
    ''' silently skips all later steps, including restoring the combo index. The
    ''' ValueChangedBehavior cast from 1 is applied identically to all three total boxes.
    ''' </summary>
    Public Sub sett_loaderr()
        Try
            major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro.gh_rooznameh, True, Gh_rooznamehBindingSource)
            DataGridView2.Columns("bedehkar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("bestankar").DefaultCellStyle.Format = "n0"
            mandeh_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            bed_sum_tb.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            bes_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            ' Val returns 0 for a non-numeric Tag, so the first report is selected. Setting the
            ' index raises SelectedIndexChanged, which can trigger an immediate query.
            ComboBox1.SelectedIndex = Val(Me.Tag.ToString)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub me_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sett_loaderr()
        Try
            DataGridView2.Columns("variz_type").Visible = False
        Catch ex As Exception
        End Try
        main.msg_panelPanel3.Hide()
    End Sub

    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Guard against printing an empty grid: show the message and leave.
        If DataGridView2.Rows.Count = 0 Then MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "") : Exit Sub
        Dim print_select_frm As New olampus_ns.print_select
        Dim header_txt1 As String = "از تاریخ: " & from_date.Text
        Dim header_txt2 As String = "تا تاریخ: " & to_date.Text
        Dim header_txt As String = "تاریخ گزارش: " & major.current_date_read("olampus")
        Dim num_title_txt As String = "گزارش " & ComboBox1.Text
        Dim main_table As String = ""
        ' Each target table is cleared before merging so rows from an earlier print do not
        ' accumulate. For gh_cu the working table itself is used with no copy.
        If table_name = "gh_bank" Then
            main_table = Cyvoro.gh_bank.TableName
            Cyvoro.gh_bank.Clear()
            Cyvoro.gh_bank.Merge(Cyvoro.gh_rooznameh)
        End If
        If table_name = "gh_cu" Then
            main_table = Cyvoro.gh_rooznameh.TableName
        End If
        If table_name = "gh_vam" Then
            main_table = Cyvoro.gh_vam.TableName
            Cyvoro.gh_vam.Clear()
            Cyvoro.gh_vam.Merge(Cyvoro.gh_rooznameh)
        End If
        If table_name = "gh_income" Then
            main_table = Cyvoro.gh_income.TableName
            Cyvoro.gh_income.Clear()
            Cyvoro.gh_income.Merge(Cyvoro.gh_rooznameh)
        End If
        If table_name = "gh_sandoq" Then
            main_table = Cyvoro.gh_sandoq.TableName
            Cyvoro.gh_sandoq.Clear()
            Cyvoro.gh_sandoq.Merge(Cyvoro.gh_rooznameh)
        End If
        ' Field order: table name, the filter num<1100, connection string, title, p, the
        ' permission result immediately followed by the literal 37 with no separator, the two date
        ' headers, report date, True and the sort ASC,num.
        print_select_frm.Tag = main_table & "@num<1100@" & My.Settings.mainConnectionString & "@" & num_title_txt & "@p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & header_txt1 & "@" & header_txt2 & "@" & header_txt & "@" & "True@ASC,num"
        ' The XML export happens before the dialog opens, so it captures the rows merged just
        ' above.
        major.grid_print_data_to_xml(Cyvoro, main_table)
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        print_select_frm.ShowDialog()


    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both ends of the range are set to today's date.
        from_date.Text = major.current_date_read(soft_title)
        to_date.Text = major.current_date_read(soft_title)
    End Sub
    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Or evaluates both mask checks, and either incomplete date stops the run before any
        ' query.
        If Not major.date_mask_is_full(from_date.Text) Or Not major.date_mask_is_full(to_date.Text) Then MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "") : Exit Sub
        ' Columns are hidden after loading because the grid's columns can change with the merged
        ' schema.
        customer_data_loader(from_date.Text, to_date.Text, CheckBox2.Checked, ComboBox1.SelectedIndex)
        sum_calc()
        Try
            DataGridView2.Columns("sanad_numm_variz").Visible = False
            DataGridView2.Columns("variz_type").Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows progress mode 1 and hides it with mode 2. On an error, mode 2 also runs in the Catch,
    ''' so the hide can happen twice while the remaining steps still run.
    ''' </summary>
    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String, ByVal show_zero As Boolean, ByVal numm As Integer)
        major.show_hide_progress(1, "در حال پردازش اطلاعات")
        Cyvoro.gh_rooznameh.Clear()
        Try
            ' Dates are inlined as quoted literals. Example: d1=1402/01/01, d2=1402/12/29 with
            ' show_zero False gives ([datee] BETWEEN '1402/01/01' AND '1402/12/29') AND
            ' ([bedehkar]>0 OR [bestankar]>0).
            Dim cond As String = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "')"
            If show_zero = True Then
                cond = cond & " AND ([bedehkar]=0 OR [bestankar]=0)"
            Else
                cond = cond & " AND ([bedehkar]>0 OR [bestankar]>0)"
            End If
            ' An index with no Case, such as -1 when nothing is selected, merges nothing and
            ' leaves the table empty.
            Select Case numm
                Case 0
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_variz", "gh_cu_variz.*", cond, My.Settings.mainConnectionString))
                Case 1
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_bardasht", "gh_cu_bardasht.*", cond, My.Settings.mainConnectionString))
                Case 2
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_out_cheque", "gh_cu_out_cheque.*", cond, My.Settings.mainConnectionString))
                Case 3
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_new_check", "gh_cu_new_check.*", cond, My.Settings.mainConnectionString))
                Case 4
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_vam_variz", "gh_cu_vam_variz.*", cond, My.Settings.mainConnectionString))
                Case 5
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_hazineh", "gh_hazineh.*", cond, My.Settings.mainConnectionString))
                Case 6
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_daramad", "gh_daramad.*", cond, My.Settings.mainConnectionString))
                Case 7
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_vam", "gh_vam.*", cond, My.Settings.mainConnectionString))
                Case 8
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_dirkard", "gh_dirkard.*", cond, My.Settings.mainConnectionString))
                Case 9
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_aqsat", "gh_aqsat.*", cond, My.Settings.mainConnectionString))
                Case 10
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_karmozd", "gh_karmozd.*", cond, My.Settings.mainConnectionString))
                Case 11
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_karmozd_yekja", "gh_karmozd_yekja.*", cond, My.Settings.mainConnectionString))
                Case 12
                    ' This source, like case 15, passes through dt_column_changer with the two
                    ' amount column names before merging.
                    Cyvoro.gh_rooznameh.Merge(major.dt_column_changer(major.sql_table_return_query("gh_bank_first_mojoodi", "gh_bank_first_mojoodi.*", cond, My.Settings.mainConnectionString), "bedehkar", "bestankar"))
                Case 13
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_bank_bardasht_naqdi", "gh_bank_bardasht_naqdi.*", cond, My.Settings.mainConnectionString))
                Case 14
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_bank_variz_naqdi", "gh_bank_variz_naqdi.*", cond, My.Settings.mainConnectionString))
                Case 15
                    Cyvoro.gh_rooznameh.Merge(major.dt_column_changer(major.sql_table_return_query("gh_sandoq_first_mojoodi", "gh_sandoq_first_mojoodi.*", cond, My.Settings.mainConnectionString), "bedehkar", "bestankar"))


                Case 16 : 'همه واریز و برداشت مشتریان
                    ' Several sources are merged into the same table, so their rows are combined
                    ' into one report.
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_variz", "gh_cu_variz.*", cond, My.Settings.mainConnectionString))
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_bardasht", "gh_cu_bardasht.*", cond, My.Settings.mainConnectionString))
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_vam_variz", "gh_cu_vam_variz.*", cond, My.Settings.mainConnectionString))
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_out_cheque", "gh_cu_out_cheque.*", cond, My.Settings.mainConnectionString))
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_cu_new_check", "gh_cu_new_check.*", cond, My.Settings.mainConnectionString))


                Case 17 : 'همه کارمزدها
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_karmozd", "gh_karmozd.*", cond, My.Settings.mainConnectionString))
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_karmozd_yekja", "gh_karmozd_yekja.*", cond, My.Settings.mainConnectionString))


                Case 18
                    Cyvoro.gh_rooznameh.Merge(major.sql_table_return_query("gh_aqsat_with_karmozd", "gh_aqsat_with_karmozd.*", cond, My.Settings.mainConnectionString))
            End Select
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try
        Try
            DataGridView2.Columns("tedad_rooz_dirkard_count").Visible = False
        Catch ex As Exception
        End Try
        Try
            DataGridView2.Columns("variz_type").Visible = False
        Catch ex As Exception
        End Try
        Try
            ' Called with the sort expression datee ASC and an empty second argument; the radif
            ' numbering below follows the row order left after this call.
            major.dt_datatable_merger(Cyvoro.gh_rooznameh, "datee ASC", "")
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try
        Try
            ' radif gets 1 to n in the current row order. AcceptChanges then commits these edits
            ' so they are not left pending as modifications.
            For i = 0 To Cyvoro.gh_rooznameh.Rows.Count - 1
                Cyvoro.gh_rooznameh.Rows(i).Item("radif") = i + 1
            Next i
            Cyvoro.gh_rooznameh.AcceptChanges()
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try
        row_countt.Text = "تعداد اسناد: " & Cyvoro.gh_rooznameh.Rows.Count.ToString
        major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub
    Public Sub sum_calc()
        Try
            ' Compute sums over all rows; its result goes through dt_compute_to_double before
            ' being assigned.
            bed_sum_tb.Value = major.dt_compute_to_double(Cyvoro.gh_rooznameh.Compute("Sum(bedehkar)", ""))
            bes_sum.Value = major.dt_compute_to_double(Cyvoro.gh_rooznameh.Compute("Sum(bestankar)", ""))
            ' The balance is credit minus debit. Example: debit 500, credit 300 gives -200, so the
            ' first label is chosen; a positive balance picks the second label and zero picks the
            ' third.
            mandeh_sum.Value = bes_sum.Value - bed_sum_tb.Value
            If mandeh_sum.Value < 0 Then tashkhis_tb.Text = "تشخیص : بد"
            If mandeh_sum.Value > 0 Then tashkhis_tb.Text = "تشخیص : بس"
            If mandeh_sum.Value = 0 Then tashkhis_tb.Text = "تشخیص : برابر"
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked fixes the range from 1301/01/01 to today and locks the date inputs and the today
        ' button. Unchecked writes 1300/00/00 to both and unlocks them.
        If CheckBox1.Checked Then
            from_date.Text = "1301/01/01"
            to_date.Text = major.current_date_read("olampus")
            from_date.Enabled = False
            to_date.Enabled = False
            Button4.Enabled = False
        Else
            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"
            from_date.Enabled = True
            to_date.Enabled = True
            Button4.Enabled = True
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Me.Text = "گزارش  " & ComboBox1.Text
        ' Val of an empty or non-numeric label is 0, so in that case every combo change reruns the
        ' query.
        If Val(form_type_lbl.Text) = 0 Then
            f9Button1_Click(sender, e)
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        major.movie_player(movie_fn)
    End Sub
End Class
