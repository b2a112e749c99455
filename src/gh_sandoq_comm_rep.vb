''' <summary>
''' A report form that loads rows into the typed table Cyvoro.gh_sandoq, shows them in
''' DataGridView2, and totals the bedehkar and bestankar columns. Which source table, filter field
''' and title to use are read from rep_table_list, keyed on filter_textt and the form's Tag. The
''' rows are then narrowed by date range, by a zero or positive amount condition and, optionally, by
''' sandoq_num. Load restores the grid settings and runs the query at once; F9 or Button1 reruns it,
''' F8 or Button2 prints, and Escape closes. Closing saves the grid settings under the form's Name.
''' </summary>
Public Class gh_sandoq_comm_rep
    ''' <summary>
    ''' Matched against [filter_txt] in rep_table_list, together with the form's Tag. Set it before
    ''' the form loads, because Load queries straight away. If no row matches, Rows(0) throws, the
    ''' error is shown and the grid stays empty.
    ''' </summary>
    Public filter_textt As String = ""

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView2, Me.Name)
        Catch ex As Exception

        End Try
        Try
            ' A modal form closes normally, while a non-modal one is disposed here.
            If Modal Then e.Cancel = False Else MyBase.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyEventArgs) _
Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.Escape
                Me.Close()

            Case Keys.F9
                f9Button1_Click(sender, e)
        End Select
    End Sub
    Private Sub me_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Restores the layout saved on closing under the same form Name, and binds the grid to
            ' Gh_sandoqBindingSource.
            major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro.gh_sandoq, True, Gh_sandoqBindingSource)
            DataGridView2.Columns("bedehkar").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("bestankar").DefaultCellStyle.Format = "n0"
            mandeh_sum.ValueChangedBehavior = 1
            bed_sum_tb.ValueChangedBehavior = 1
            bes_sum.ValueChangedBehavior = 1
        Catch ex As Exception

        End Try
        main.msg_panelPanel3.Hide()
        ' Runs the report with whatever dates the boxes hold. If either date is incomplete, only
        ' the date message appears.
        f9Button1_Click(sender, e)
    End Sub
    Private Sub f8Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
        Else
            Dim pt As New olampus_ns.print_select
            Dim top_report_name As String
            Dim p1 As String = "از تاریخ: " + from_date.Text
            Dim p2 As String = "تا تاریخ: " + to_date.Text
            Dim p3 As String = "گزارش: " + Me.Text
            top_report_name = "گزارش " + Me.Text
            ' The fields are joined with "@" in a fixed positional order, so the reader of this
            ' Tag depends on that order. Note that the number 37 is appended straight after the
            ' permission value.
            pt.Tag = Cyvoro.gh_sandoq.TableName & "@num<1100@" + My.Settings.mainConnectionString + "@" + top_report_name + "@p@" + major.version_permission_enabler(ver_line_reader(37)).ToString() + "37@" + p1 + "@" + p2 + "@" + p3
            ' The grid data is written out as XML before the print dialog opens.
            major.grid_print_data_to_xml(Cyvoro, Cyvoro.gh_sandoq.TableName)

            major.sett_writer2_all(26,
                                   "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

            pt.ShowDialog()

        End If

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        from_date.Text = major.current_date_read(Public_objects.soft_title)
        to_date.Text = major.current_date_read(Public_objects.soft_title)
    End Sub
    Private Sub f9Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Or evaluates both checks, and either date being incomplete blocks the load.
        If Not major.date_mask_is_full(from_date.Text) Or Not major.date_mask_is_full(to_date.Text) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")

        Else
            ' Val on the label text gives 0 when the text is not numeric, so only sandoq_num 0
            ' would match.
            customer_data_loader(from_date.Text, to_date.Text, CheckBox2.Checked, CInt(Val(Me.sandoq_code_lbl.Text)), Me.all_sandoq_CheckBox3.Checked)
            sum_calc()

            Try
                DataGridView2.Columns("sanad_numm_variz").Visible = False

                DataGridView2.Columns("variz_type").Visible = False
            Catch ex As Exception

            End Try

        End If

    End Sub
    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String, ByVal show_zero As Boolean, ByVal sandoq_num As Integer, ByVal all_sandoq As Boolean)
        major.show_hide_progress(1, "در حال پردازش اطلاعات")
        ' Clearing first means a failed query leaves an empty grid rather than stale rows.
        Cyvoro.gh_sandoq.Clear()
        Dim filter_txt_text As String
        Try
            Dim table_loader As New DataTable
            Dim filter_txt As String = filter_textt
            table_loader.Clear()
            ' Single quotes are doubled so that filter_txt stays inside its SQL string literal.
            table_loader = major.sql_table_return_query("[rep_table_list]", "[rep_table_list].*", "[filter_txt]='" + Replace(filter_txt, "'", "''") + "' AND [field_index]=" + Val(Me.Tag).ToString(), My.Settings.mainConnectionString)
            Dim table_name As String = table_loader.Rows(0)("table_name")
            Dim field_name As String = table_loader.Rows(0)("field_name")
            Me.Text = table_loader.Rows(0)("table_desc")
            ' The dates are compared as strings, which orders correctly only for fixed-width
            ' yyyy/mm/dd text. For example, '1402/01/10' falls between '1402/01/05' and
            ' '1402/02/01'.
            filter_txt_text = "([datee] BETWEEN  '" + Replace(d1, "'", "''") + "'  AND  '" + Replace(d2, "'", "''") + "')"
            ' When show_zero is set, rows with either side at zero are kept. Otherwise field_name,
            ' as read from rep_table_list, must be above zero.
            If show_zero Then
                filter_txt_text = filter_txt_text + " AND ([bedehkar]=0 OR [bestankar]=0)"
            Else
                filter_txt_text = filter_txt_text + " AND (" + field_name + ">0)"
            End If
            ' all_sandoq leaves out the sandoq_num condition entirely.
            If all_sandoq = True Then

            Else
                filter_txt_text = filter_txt_text + " AND ([sandoq_num]=" + sandoq_num.ToString + ")"
            End If
            Cyvoro.gh_sandoq.Merge(major.sql_table_return_query(table_name, table_name + ".*", filter_txt_text, My.Settings.mainConnectionString))
        Catch ex As Exception
            ' On failure the progress is hidden and the error shown, but the steps below still run
            ' on whatever rows were merged.
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString())
        End Try
        Try
            DataGridView2.Columns("tedad_rooz_dirkard_count").Visible = False
        Catch ex As Exception

        End Try
        Try
            ' Sorting by datee comes before numbering, so radif follows date order.
            major.dt_datatable_merger(Cyvoro.gh_sandoq, "datee ASC", "")
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString())
        End Try
        Try
            For index = 0 To Cyvoro.gh_sandoq.Rows.Count - 1
                ' radif is 1-based: three rows get the values 1, 2 and 3. AcceptChanges then marks
                ' these edits as unchanged.
                Cyvoro.gh_sandoq.Rows(index)("radif") = index + 1
            Next
            Cyvoro.gh_sandoq.AcceptChanges()
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString())
        End Try
        row_countt.Text = "تعداد اسناد: " + Cyvoro.gh_sandoq.Rows.Count.ToString
        major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub
    Public Sub sum_calc()
        Try
            bed_sum_tb.Value = major.dt_compute_to_double(Cyvoro.gh_sandoq.Compute("Sum(bedehkar)", ""))
            bes_sum.Value = major.dt_compute_to_double(Cyvoro.gh_sandoq.Compute("Sum(bestankar)", ""))

            ' The balance is bestankar minus bedehkar; for example, 500 - 800 = -300 picks the
            ' first label. A positive balance picks the second label and zero picks the third.
            mandeh_sum.Value = bes_sum.Value - bed_sum_tb.Value
            If mandeh_sum.Value < 0 Then
                tashkhis_tb.Text = "تشخیص : بد"
            End If
            If mandeh_sum.Value > 0 Then
                tashkhis_tb.Text = "تشخیص : بس"
            End If
            If mandeh_sum.Value = 0 Then
                tashkhis_tb.Text = "تشخیص : برابر"
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            ' When checked, the range is fixed from this start date to today, and the date boxes
            ' and Button4 are disabled. When unchecked, both boxes are reset and enabled again.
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

End Class
