' A profit-and-loss report form for a single cash box or for all of them. On load, the five-row
' table sandoq_sood is filled by merging Cyvoro.traznameh_dt after public_objects.traz_init. F9
' checks both dates, then sood_calc writes each row's amount by row position and sum_calc totals
' the table into the summary boxes and labels. F8 copies those same row cells into a Stimulsoft
' report, and F10 sends the grid to the print selector. Clicking the first grid column opens
' gh_sandoq_comm_rep for that row's detail, using the same dates and cash-box choice.
Imports Stimulsoft.Report.Components

Public Class gh_sandog_sood_rep
    ''' <summary>
    ''' Each step has its own empty Try, so a failure in one step never stops the later ones. The
    ''' button column is removed before grid_sett_saver runs, so the saved layout leaves it out.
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
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.F9
                ' F9 does nothing while Button1 is disabled, so the shortcut cannot start the
                ' calculation when the button itself would not.
                If Me.Button1.Enabled = False Then Exit Select
                f9Button1_Click(sender, e)
            Case Keys.F10
                f10Button3_Click(sender, e)
        End Select
    End Sub
    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SandoqTableAdapter.Fill(Me.Cyvoro.sandoq)
        ' Mono leaves the bound list without a choice after the fill: it stands on the current cash box, as in .NET.
        Me.ComboBox1.SelectedIndex = Me.SandoqBindingSource.Position
        ' grid_sett_loader builds the grid's columns, which is why the "bed"/"bes" formats and the
        ' sum boxes are set up only after it and inside the same Try.
        Try
            public_objects.major.grid_sett_loader(Me.DataGridView2, Me.Name, Me.Cyvoro.sandoq_sood, True, Me.BindingSource1)
            Me.DataGridView2.Columns.Item("bed").DefaultCellStyle.Format = "n0"
            Me.DataGridView2.Columns.Item("bes").DefaultCellStyle.Format = "n0"
            Me.mandeh_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            Me.bed_sum_tb.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            Me.bes_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
        Catch ex As Exception

        End Try
        Try
            ' Moves the button column to the last display position after the loaded layout has
            ' been applied.
            butt_col.DisplayIndex = Me.DataGridView2.ColumnCount - 1
        Catch ex As Exception

        End Try

        ' The merged table must hold at least five rows in the order sood_calc, sum_calc and
        ' f8Button2_Click expect, because they all reach rows 0 to 4 by position.
        public_objects.traz_init(Cyvoro.traznameh_dt, "taraz_sandoq_sood_rep")
        Me.Cyvoro.sandoq_sood.Merge(Cyvoro.traznameh_dt)

        public_objects.versioning_button_with_image(New Button() {Me.Button1})


    End Sub

    Sub init_old()
        ' nam(4) gives five slots, indexes 0 to 4, one per report row.
        Dim nam(4) As String
        Try
            nam(0) = "جمع کارمزد دریافتی بصورت یکجا"
            nam(1) = "جمع کارمزد دریافتی تقسیم شده روی اقساط"
            nam(2) = "جمع دیرکرد وام"
            nam(3) = "جمع درآمد"
            nam(4) = "جمع هزینه"

            For i As Integer = 0 To nam.Length - 1
                ' Each row is numbered i + 1, so the rows get numbers 1 to 5 and start with zeros
                ' and an empty string.
                Cyvoro.sandoq_sood.Addsandoq_soodRow(i + 1, nam(i), 0, 0, "")
            Next
            ' AcceptChanges marks the new rows as unchanged, so they do not show up as pending
            ' additions.
            Cyvoro.sandoq_sood.AcceptChanges()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Gives "-" for a zero amount and otherwise returns st. For example, v = 0 gives "-", and v =
    ''' 1500 with st = "بس" gives "بس".
    ''' </summary>
    Function r_status(ByVal v As Double, ByVal st As String) As String
        If v = 0 Then
            Return ("-")
        Else
            Return (st)
        End If

    End Function

    ''' <summary>
    ''' Rows 0 to 3 take their amount in "bes" and set "bed" to 0. Row 4 is the reverse: its amount
    ''' goes in "bed" with "bes" at 0. Every calculation gets the same date texts, the selected
    ''' cash-box value and the all-cash-boxes flag.
    ''' </summary>
    Sub sood_calc()
        Dim a As Double
        a = public_objects.calc_karmozd_yekja(from_date.Text, to_date.Text, Val(ComboBox1.SelectedValue), all_sandoq_cb.Checked)
        Cyvoro.sandoq_sood.Rows(0).Item("bes") = a
        Cyvoro.sandoq_sood.Rows(0).Item("bed") = 0
        Cyvoro.sandoq_sood.Rows(0).Item("tashkhis") = r_status(a, "بس")

        a = public_objects.calc_karmozd_taqsim_aqsat(from_date.Text, to_date.Text, Val(ComboBox1.SelectedValue), all_sandoq_cb.Checked)
        Cyvoro.sandoq_sood.Rows(1).Item("bes") = a
        Cyvoro.sandoq_sood.Rows(1).Item("bed") = 0
        Cyvoro.sandoq_sood.Rows(1).Item("tashkhis") = r_status(a, "بس")

        a = public_objects.calc_dirkard(from_date.Text, to_date.Text, Val(ComboBox1.SelectedValue), all_sandoq_cb.Checked)
        Cyvoro.sandoq_sood.Rows(2).Item("bes") = a
        Cyvoro.sandoq_sood.Rows(2).Item("bed") = 0
        Cyvoro.sandoq_sood.Rows(2).Item("tashkhis") = r_status(a, "بس")

        a = public_objects.calc_daramad(from_date.Text, to_date.Text, Val(ComboBox1.SelectedValue), all_sandoq_cb.Checked)
        Cyvoro.sandoq_sood.Rows(3).Item("bes") = a
        Cyvoro.sandoq_sood.Rows(3).Item("bed") = 0
        Cyvoro.sandoq_sood.Rows(3).Item("tashkhis") = r_status(a, "بس")

        a = public_objects.calc_hazineh(from_date.Text, to_date.Text, Val(ComboBox1.SelectedValue), all_sandoq_cb.Checked)
        ' This is the only row filled on the "bed" side, so it is the one amount sum_calc counts
        ' against the other four.
        Cyvoro.sandoq_sood.Rows(4).Item("bed") = a
        Cyvoro.sandoq_sood.Rows(4).Item("bes") = 0
        Cyvoro.sandoq_sood.Rows(4).Item("tashkhis") = r_status(a, "بد")

    End Sub

    Private Sub f10Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim p As New olampus_ns.print_select
        Dim str1, str2, str3, str5 As String

        str1 = "از تاریخ: " & from_date.Text
        str2 = "تا تاریخ: " & to_date.Text
        str3 = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")

        If Me.all_sandoq_cb.Checked = True Then
            str5 = "گزارش سود و زیان موسسه(همه صندوق ها) "
        Else
            str5 = "گزارش سود و زیان صندوق: " & Me.ComboBox1.Text
        End If

        p.Tag = Cyvoro.sandoq_sood.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & str5 & "@p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & str1 & "@" & str2 & "@" & str3 & "@True@ASC,radif"
        public_objects.major.grid_print_data_to_xml(Me.Cyvoro, Me.Cyvoro.sandoq_sood.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        p.ShowDialog()

    End Sub

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Or evaluates both checks, so both dates are always tested. Either incomplete date stops
        ' the run before anything is written.
        If Not public_objects.major.date_mask_is_full(from_date.Text) Or Not public_objects.major.date_mask_is_full(to_date.Text) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        ' Calls 0 and 1 surround the calculation, setting Button1 to a waiting state and then
        ' back.
        public_objects.major.show_hide_object_progress(0, Me.Button1, "صبر کنید...")

        Call sood_calc()
        Call sum_calc()

        public_objects.major.show_hide_object_progress(1, Me.Button1, "صبر کنید...")
    End Sub
    Sub sum_calc()
        Try
            ' Compute sums a column over every row of the table. Both totals go through
            ' dt_compute_to_double before use.
            bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.sandoq_sood.Compute("Sum(bed)", ""))
            bes_sum.Value = public_objects.major.dt_compute_to_double(Cyvoro.sandoq_sood.Compute("Sum(bes)", ""))
            ' Only the size of the difference is shown here; its sign picks the label below. For
            ' example, bed 2,000,000 and bes 5,000,000 give a difference of -3,000,000, so
            ' mandeh_sum shows 3,000,000 and the first branch sets the profit label.
            mandeh_sum.Value = Math.Abs(bed_sum_tb.Value - bes_sum.Value)

            ' The three conditions cannot overlap, so exactly one of them sets the labels on each
            ' run.
            If bed_sum_tb.Value - bes_sum.Value < 0 Then
                tashkhis_tb.Text = "تشخیص : بس"
                Label4.Text = "سود صندوق:"
            End If

            If bed_sum_tb.Value - bes_sum.Value > 0 Then
                tashkhis_tb.Text = "تشخیص : بد"
                Label4.Text = "زیان صندوق:"
            End If

            If bed_sum_tb.Value - bes_sum.Value = 0 Then
                tashkhis_tb.Text = "تشخیص : برابر"
                Label4.Text = "سود / زیان صندوق:"
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' When checked, the range runs from a fixed start date to today and both fields are
            ' locked. When unchecked, both fields go back to one fixed value and can be edited
            ' again.
            from_date.Text = "1301/01/01"
            to_date.Text = public_objects.major.current_date_read("olampus")
            from_date.Enabled = False
            to_date.Enabled = False
        Else
            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"
            from_date.Enabled = True
            to_date.Enabled = True
        End If

    End Sub

    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim text2 As New Stimulsoft.Report.Components.StiText
        public_objects.major.show_hide_progress(1)
        Try
            ' The report values are read from the table rows and bes_sum as they stand. Before F9
            ' has run, they show whatever the merge on load left there.
            StiReport1.Load(public_objects.major.pathh("\data\rep\sood_zian_rep.mrt"))

            CType(StiReport1.GetComponentByName("sa_name"), StiSimpleText).Text = public_objects.major.company_name_read(public_objects.soft_title)

            CType(StiReport1.GetComponentByName("from_date_tb"), StiSimpleText).Text = "از تاریخ:" & from_date.Text
            CType(StiReport1.GetComponentByName("to_date_tb"), StiSimpleText).Text = "تا تاریخ:" & Me.to_date.Text
            CType(StiReport1.GetComponentByName("daramad_tb"), StiSimpleText).Text = public_objects.major.format_number(Cyvoro.sandoq_sood.Rows(3).Item("bes").ToString)

            ' The report's fee figure is the sum of rows 0 and 1 from the "bes" column, each
            ' parsed with Val.
            CType(StiReport1.GetComponentByName("karmozd_tb"), StiSimpleText).Text = public_objects.major.format_number(Val(Cyvoro.sandoq_sood.Rows(0).Item("bes").ToString) + Val(Cyvoro.sandoq_sood.Rows(1).Item("bes").ToString))
            CType(StiReport1.GetComponentByName("dirkard_tb"), StiSimpleText).Text = public_objects.major.format_number(Cyvoro.sandoq_sood.Rows(2).Item("bes").ToString)

            CType(StiReport1.GetComponentByName("daramad_sum"), StiSimpleText).Text = public_objects.major.format_number(Me.bes_sum.Value.ToString)

            CType(StiReport1.GetComponentByName("hazineh_tb"), StiSimpleText).Text = public_objects.major.format_number(Cyvoro.sandoq_sood.Rows(4).Item("bed").ToString)

            StiReport1.RegData(Cyvoro)
            ' The progress display is turned off before the report is shown. The call after the
            ' Try repeats this, so it also runs when loading or filling the report fails.
            public_objects.major.show_hide_progress(2)
            StiReport1.Show(True)
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' RowIndex >= 0 skips clicks on the header row, which has index -1.
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
            gh_sandoq_comm_rep.StartPosition = FormStartPosition.CenterScreen

            ' The dates are copied to the detail form before they are checked. When the check
            ' fails, the form is not shown.
            gh_sandoq_comm_rep.from_date.Text = Me.from_date.Text
            gh_sandoq_comm_rep.to_date.Text = Me.to_date.Text
            If Not public_objects.major.date_mask_is_full(from_date.Text) Or Not public_objects.major.date_mask_is_full(to_date.Text) Then
                MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' Tag carries the clicked row index to the detail form, and filter_textt passes the
            ' same key that was given to traz_init on load.
            gh_sandoq_comm_rep.Tag = e.RowIndex
            gh_sandoq_comm_rep.filter_textt = "taraz_sandoq_sood_rep"
            gh_sandoq_comm_rep.all_sandoq_CheckBox3.Checked = Me.all_sandoq_cb.Checked
            gh_sandoq_comm_rep.sandoq_code_lbl.Text = Me.ComboBox1.SelectedValue.ToString
            gh_sandoq_comm_rep.ShowDialog()
            ' Disposing the default instance means the next click gets a new gh_sandoq_comm_rep
            ' instead of reusing this one.
            gh_sandoq_comm_rep.Dispose()
        End If
    End Sub

    Private Sub all_sandoq_cb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles all_sandoq_cb.CheckedChanged
        ' While all cash boxes are selected, the combo box is locked. Its SelectedValue is still
        ' passed to the calculations, together with the checked flag.
        If all_sandoq_cb.Checked = True Then
            Me.ComboBox1.Enabled = False
        Else
            Me.ComboBox1.Enabled = True
        End If
    End Sub

    Private Sub DataGridView2_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.ColumnHeaderMouseClick
        ' Clears any sort on BindingSource1 when a header is clicked, so the grid goes back to the
        ' binding source's unsorted order.
        BindingSource1.RemoveSort()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Plays the tutorial video for this report from the path built by pathh.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1015\p1p_6_32_reps_company_sood_zian.wmv"))
    End Sub
End Class
