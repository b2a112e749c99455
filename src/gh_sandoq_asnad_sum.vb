''' <summary>
''' Shows a summed balance of cash-box documents over a date range, for one selected cash box or for
''' all of them. On load it calls the balance updater, fills the cash box list, restores the saved
''' grid layout and prepares traznameh_dt. F9 (Button1) checks both dates, has traz_calc refill
''' traznameh_dt, then sum_calc totals the bed and bes columns into the summary boxes. F8 (Button3)
''' exports the table for printing. Clicking a row's first cell opens gh_sandoq_comm_rep for that
''' row. On closing, the grid layout is saved with butt_col removed.
''' </summary>
Public Class gh_sandoq_asnad_sum
    ''' <summary>
    ''' Each step has its own Try so that a failure in one still lets the later steps run. Because
    ''' butt_col is removed first, the layout is saved without the button column.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.DataGridView2.Columns.Remove("butt_col")
        Catch ex As Exception

        End Try


        Try
            public_objects.major.grid_sett_saver(Me.DataGridView2, Me.Name)

        Catch ex As Exception

        End Try
        Try
            MyBase.Dispose()
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' F8 and F9 go to the same handlers as the buttons and pass the key event arguments in place
    ''' of click arguments.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

            Case Keys.F8

                Me.f8Button3_Click(sender, e)

            Case Keys.F9

                Me.f9Button1_Click(sender, e)

        End Select
    End Sub
    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The updater runs before the fill, so the cash box list is loaded after it has finished.
        public_objects.sp1_sandoq_taraz_updater()
        Me.SandoqTableAdapter.Fill(Me.Cyvoro.sandoq)
        ' Mono leaves the bound list without a choice after the fill: it stands on the current cash box, as in .NET.
        Me.ComboBox1.SelectedIndex = Me.SandoqBindingSource.Position
        Try
            public_objects.major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro.traznameh_dt, True, BindingSource1)
            Me.DataGridView2.Columns("bed").DefaultCellStyle.Format = "n0"
            Me.DataGridView2.Columns("bes").DefaultCellStyle.Format = "n0"
            ' Makes the three total boxes report each value that sum_calc assigns to them.
            Me.mandeh_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            Me.bed_sum_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            Me.bes_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange

        Catch ex As Exception

        End Try

        Try
            ' Puts the button column last on screen after the saved layout is applied.
            ' CellContentClick tests the column's index, not its display position, so moving it
            ' here doesn't change which cell opens the detail form.
            butt_col.DisplayIndex = DataGridView2.ColumnCount - 1
        Catch ex As Exception

        End Try

        public_objects.traz_init(Me.Cyvoro.traznameh_dt, "taraz_asnad_sandoq_sum")

    End Sub
    Private Sub f8Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim pr As New olampus_ns.print_select
        Dim az_t As String = "از تاریخ: " & Me.from_date.Text
        Dim ta_t As String = "تا تاریخ: " & Me.to_date.Text
        Dim now_t As String = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")

        Dim title As String = "گزارش کارکرد کلی صندوق "
        ' Packs the print settings into one "@"-separated string that print_select reads. It
        ' includes the table name, the filter num<1100, the connection string, the title, the
        ' three date captions and the sort ASC,radif.
        pr.Tag = Cyvoro.traznameh_dt.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & title & "@p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & az_t & "@" & ta_t & "@" & now_t & "@True@ASC,radif"
        ' The grid data is written to XML before the print dialog opens, so the dialog works from
        ' the current results.
        public_objects.major.grid_print_data_to_xml(Me.Cyvoro, Cyvoro.traznameh_dt.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        pr.ShowDialog()
    End Sub

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Or evaluates both checks, and an incomplete mask in either date stops the calculation.
        If Not public_objects.major.date_mask_is_full(Me.from_date.Text) Or Not public_objects.major.date_mask_is_full(Me.to_date.Text) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        public_objects.major.show_hide_object_progress(0, Button1, "صبر کنید...")
        If Me.CheckBox2.Checked Then
            public_objects.traz_calc(Cyvoro.traznameh_dt, Me.from_date.Text, Me.to_date.Text, 0, True, "taraz_asnad_sandoq_sum")
        Else
            ' For a single cash box, the selected code goes through Val and CInt. The all-boxes
            ' path passes 0 with the True flag.
            public_objects.traz_calc(Cyvoro.traznameh_dt, Me.from_date.Text, Me.to_date.Text, CInt(Val(ComboBox1.SelectedValue)), False, "taraz_asnad_sandoq_sum")
        End If
        Me.sum_calc()
        public_objects.major.show_hide_object_progress(1, Button1, "صبر کنید...")
    End Sub
    ''' <summary>
    ''' Totals the bed and bes columns of traznameh_dt and sets mandeh to bes minus bed. For
    ''' example, bed 500 and bes 300 give −200, which picks the bed label. An exception is shown as
    ''' a message instead of being passed up.
    ''' </summary>
    Private Sub sum_calc()
        Try

            bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.traznameh_dt.Compute("Sum(bed)", ""))
            bes_sum.Value = public_objects.major.dt_compute_to_double(Cyvoro.traznameh_dt.Compute("Sum(bes)", ""))
            mandeh_sum.Value = bes_sum.Value - bed_sum_tb.Value

            ' Only one of these three separate tests can match, so exactly one label is written.
            If mandeh_sum.Value < 0 Then tashkhis_tb.Text = "تشخیص : بد"
            If mandeh_sum.Value > 0 Then tashkhis_tb.Text = "تشخیص : بس"
            If mandeh_sum.Value = 0 Then tashkhis_tb.Text = "تشخیص : برابر"


        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' With the option checked, the range runs from a fixed start date to the current date,
            ' and both fields are locked.
            Me.from_date.Text = "1301/01/01"
            Me.to_date.Text = public_objects.major.current_date_read("olampus")
            Me.from_date.Enabled = False
            Me.to_date.Enabled = False
        Else
            Me.from_date.Text = "1300/00/00"
            Me.to_date.Text = "1300/00/00"
            Me.from_date.Enabled = True
            Me.to_date.Enabled = True
        End If

    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' RowIndex ≥ 0 excludes the header row. The dates are copied to the detail form before
        ' they are validated.
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
            gh_sandoq_comm_rep.StartPosition = FormStartPosition.CenterScreen

            gh_sandoq_comm_rep.from_date.Text = Me.from_date.Text
            gh_sandoq_comm_rep.to_date.Text = Me.to_date.Text

            If Not public_objects.major.date_mask_is_full(Me.from_date.Text) Or Not public_objects.major.date_mask_is_full(Me.to_date.Text) Then
                MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            ' The detail form receives the clicked row index through its Tag. It also gets the
            ' cash box code even when all boxes are selected.
            gh_sandoq_comm_rep.Tag = e.RowIndex
            gh_sandoq_comm_rep.filter_textt = "taraz_asnad_sandoq_sum"

            gh_sandoq_comm_rep.all_sandoq_CheckBox3.Checked = CheckBox2.Checked
            gh_sandoq_comm_rep.sandoq_code_lbl.Text = ComboBox1.SelectedValue.ToString

            gh_sandoq_comm_rep.ShowDialog()
            ' After the modal dialog closes, the default instance is disposed. The next use of
            ' gh_sandoq_comm_rep then creates a new form.
            gh_sandoq_comm_rep.Dispose()
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then


            ' The combo is locked because the all-boxes path ignores its value.
            ComboBox1.Enabled = False
        Else

            ComboBox1.Enabled = True
        End If
    End Sub
    Private Sub DataGridView2_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.ColumnHeaderMouseClick
        BindingSource1.RemoveSort()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1014\p4p_6_31_reps_sandoq_asnad_karkard_sum.wmv"))
    End Sub
End Class
