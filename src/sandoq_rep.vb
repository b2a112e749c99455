''' <summary>
''' Windows form that builds a cash-box (sandoq) activity report for a date range, either across all
''' boxes or for one box chosen in ComboBox1. Load fills the sandoq table and closes the form when
''' it is empty. ComboBox1 copies the selected box code into the sandoq_code text box, and
''' Button1_Click reads that code back with Val. Button1_Click runs seven table adapters, copies the
''' first six columns of each result row into the shared Rep.total_sandoq_rep table, stamps the
''' range and company name on every row, and passes Rep to one of two report files. RadioButton2
''' enables Panel1 only in per-box mode, and CheckBox1 fills or clears both date boxes.
''' </summary>
Public Class sandoq_rep

    ''' <summary>
    ''' Escape closes the form and F7 runs the same report as Button1, passing the key event args on
    ''' as the click args.
    ''' </summary>
    Private Sub sandoq_rep_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F7
                Me.Button1_Click(sender, e)
        End Select
        ' Runs for every key, including after Escape or F7 were handled above, with Panel1 and the
        ' active control as its arguments.
        public_objects.major.foco(e, Panel1, ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub sandoq_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' Loads the list of defined boxes, which ComboBox1 presumably binds to, before
            ' deciding whether the form can be used at all.
            Me.SandoqTableAdapter.Fill(Me.Cyvoro.sandoq)
            ' With no box defined, the user may open sandoq_info modally, but the form closes
            ' either way because the table is not filled again after the dialog.
            If Me.Cyvoro.sandoq.Rows.Count = 0 Then
                If MsgBox("کاربر گرامی:در حال حاضر هیچ صندوقی تعریف نشده است.آیا مایلید صندوق های خود را تعریف نمایید؟", MsgBoxStyle.OkCancel, "") = MsgBoxResult.Ok Then
                    sandoq_info.ShowDialog()
                End If
                ' BeginInvoke queues Close to run once Load has returned instead of closing from
                ' inside the Load handler itself.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Else
                ' Clears the automatic first selection so no box code is preset until the user
                ' picks one.
                ComboBox1.SelectedIndex = -1

            End If
            ComboBox1.Focus()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' SelectedValue can be Nothing, for example after SelectedIndex is set to -1, and any
            ' exception from the assignment is ignored. Button1_Click reads this text box rather
            ' than the combo box.
            sandoq_code.Text = ComboBox1.SelectedValue
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim start_date, finish_date As String
        start_date = MaskedTextBox1.Text
        finish_date = MaskedTextBox2.Text

        Dim sandoq_code_num As Integer
        ' Val turns empty text into 0 and reads only the leading digits, so "12abc" gives 12.
        sandoq_code_num = Val(sandoq_code.Text)
        Dim i As DataRow
        ' Or evaluates both date_tester calls even when the first fails, and the report stops if
        ' either date is rejected.
        If public_objects.major.date_tester(start_date, "") <> True Or public_objects.major.date_tester(finish_date, "") <> True Then Return

        Dim Aqsat_repTableAdapter1 As New repTableAdapters.aqsat_repTableAdapter
        Dim Give_repTableAdapter1 As New repTableAdapters.give_repTableAdapter
        Dim Hazineh_repTableAdapter1 As New repTableAdapters.hazineh_repTableAdapter
        Dim Income_repTableAdapter1 As New repTableAdapters.income_repTableAdapter
        Dim Take_repTableAdapter1 As New repTableAdapters.take_repTableAdapter
        Dim Vam_repTableAdapter1 As New repTableAdapters.vam_repTableAdapter
        Dim Dirkard_repTAdapter As New zaltatra.repTableAdapters.dirkard_repTableAdapter

        Dim Aqsat_repDataTable1 As New rep.aqsat_repDataTable
        Dim Give_repDataTable1 As New rep.give_repDataTable
        Dim Hazineh_repDataTable1 As New rep.hazineh_repDataTable
        Dim Income_repDataTable1 As New rep.income_repDataTable
        Dim Take_repDataTable1 As New rep.take_repDataTable
        Dim Vam_repDataTable1 As New rep.vam_repDataTable
        Dim Dirkard_repDataTable As New rep.dirkard_repDataTable
        ' Cleared first so that repeated clicks or F7 presses do not add rows to the previous
        ' run's results.
        Rep.total_sandoq_rep.Rows.Clear()
        ' The progress indicator is shown here and hidden at the end of the method. Both branches
        ' catch their own exceptions, so the hide call is still reached after a failure inside
        ' them.
        public_objects.major.show_hide_progress(1)
        ' All-boxes mode uses the FillBy queries, which take only the two dates.
        If RadioButton1.Checked = True Then
            Try
                ' Each of the seven sources below follows the same pattern: fill a fresh
                ' DataTable, then copy columns 0 to 5 by position into a new total_sandoq_rep row.
                ' Every source must therefore keep the same column order as total_sandoq_rep.
                Aqsat_repTableAdapter1.FillBy(Aqsat_repDataTable1, start_date, finish_date)
                For Each i In Aqsat_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    ' Accepting changes after each added row leaves every row Unchanged, so the
                    ' merged table never holds pending edits.
                    Rep.total_sandoq_rep.AcceptChanges()
                Next
                Give_repTableAdapter1.FillBy(Give_repDataTable1, start_date, finish_date)
                For Each i In Give_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next
                Hazineh_repTableAdapter1.FillBy(Hazineh_repDataTable1, start_date, finish_date)
                For Each i In Hazineh_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                Income_repTableAdapter1.FillBy(Income_repDataTable1, start_date, finish_date)
                For Each i In Income_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                Take_repTableAdapter1.FillBy(Take_repDataTable1, start_date, finish_date)
                For Each i In Take_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                Vam_repTableAdapter1.FillBy(Vam_repDataTable1, start_date, finish_date)
                For Each i In Vam_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                Dirkard_repTAdapter.FillBy(Dirkard_repDataTable, start_date, finish_date)
                For Each i In Dirkard_repDataTable.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    ' Dirkard rows are kept only when column 2 or column 3 is non-zero. Values of
                    ' 0 and 0 drop the row, while 0 and 500 keep it.
                    If Val(new_row(2)) = 0 And Val(new_row(3)) = 0 Then
                    Else
                        Rep.total_sandoq_rep.Rows.Add(new_row)
                    End If

                    ' The row built above was never added when it was skipped, so this call only
                    ' commits the rows that were already added.
                    Rep.total_sandoq_rep.AcceptChanges()
                Next
                ' This runs after all sources are merged so that every row, whichever source it
                ' came from, carries the printed date range and company name. The masked box text
                ' is the same as start_date and finish_date.
                For Each i In Rep.total_sandoq_rep.Rows
                    i("start") = MaskedTextBox1.Text
                    i("finish") = MaskedTextBox2.Text
                    i("company_name") = public_objects.major.company_name_read(public_objects.soft_title)
                Next

                Rep.total_sandoq_rep.AcceptChanges()
                ' The all-boxes report uses its own report file. The remaining arguments pass the
                ' whole Rep dataset and the value 7.
                public_objects.major.repload_simple("sandoq_karkard_kol_rep.rpt", Rep, 7)
            Catch ex As Exception
                public_objects.major.msg(ex.ToString)
            End Try
        End If

        ' Independent of the branch above, so if neither radio button is checked the method only
        ' shows and hides progress.
        If RadioButton2.Checked = True Then
            Try
                ' Per-box mode uses the Fill_by_date queries, which add the numeric box code after
                ' the two dates. An empty code arrives here as 0.
                Aqsat_repTableAdapter1.Fill_by_date(Aqsat_repDataTable1, start_date, finish_date, sandoq_code_num)
                For Each i In Aqsat_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next
                Give_repTableAdapter1.Fill_by_date(Give_repDataTable1, start_date, finish_date, sandoq_code_num)
                For Each i In Give_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next
                Hazineh_repTableAdapter1.Fill_by_date(Hazineh_repDataTable1, start_date, finish_date, sandoq_code_num)
                For Each i In Hazineh_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                Income_repTableAdapter1.Fill_by_date(Income_repDataTable1, start_date, finish_date, sandoq_code_num)
                For Each i In Income_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                Take_repTableAdapter1.Fill_by_date(Take_repDataTable1, start_date, finish_date, sandoq_code_num)
                For Each i In Take_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                Vam_repTableAdapter1.Fill_by_date(Vam_repDataTable1, start_date, finish_date, sandoq_code_num)
                For Each i In Vam_repDataTable1.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    Rep.total_sandoq_rep.Rows.Add(new_row)
                    Rep.total_sandoq_rep.AcceptChanges()
                Next

                ' The dirkard adapter takes the box code first and the dates after it, unlike the
                ' six adapters above. Keep this order if the query changes.
                Dirkard_repTAdapter.Fill_by_date(Dirkard_repDataTable, sandoq_code_num, start_date, finish_date)
                For Each i In Dirkard_repDataTable.Rows
                    Dim new_row As DataRow
                    new_row = Rep.total_sandoq_rep.NewRow
                    new_row(0) = i(0)
                    new_row(1) = i(1)
                    new_row(2) = i(2)
                    new_row(3) = i(3)
                    new_row(4) = i(4)
                    new_row(5) = i(5)
                    ' Applies the same rule as in the all-boxes branch: the row is skipped when
                    ' both columns 2 and 3 read as zero.
                    If Val(new_row(2)) = 0 And Val(new_row(3)) = 0 Then
                    Else
                        Rep.total_sandoq_rep.Rows.Add(new_row)
                    End If

                    Rep.total_sandoq_rep.AcceptChanges()
                Next
                For Each i In Rep.total_sandoq_rep.Rows
                    i("start") = MaskedTextBox1.Text
                    i("finish") = MaskedTextBox2.Text
                    i("company_name") = public_objects.major.company_name_read(public_objects.soft_title)
                Next

                Rep.total_sandoq_rep.AcceptChanges()
                ' Renders the same merged table through the per-box report file.
                public_objects.major.repload_simple("sandoq_karkard_rep.rpt", Rep, 7)
            Catch ex As Exception
                public_objects.major.msg(ex.ToString)
            End Try
        End If
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Panel1 is usable only in per-box mode. The same panel is also passed on every key press
        ' in the KeyDown handler.
        If RadioButton2.Checked = True Then
            Panel1.Enabled = True

        Else
            Panel1.Enabled = False
        End If

    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box fills the range from a fixed earliest date up to the date returned by
        ' current_date_read. Unchecking clears both boxes, so the user must type dates before
        ' running the report.
        If CheckBox1.Checked = True Then
            MaskedTextBox1.Text = "1381/01/01"
            MaskedTextBox2.Text = public_objects.major.current_date_read(public_objects.soft_title)

        Else
            MaskedTextBox1.Text = ""
            MaskedTextBox2.Text = ""

        End If
    End Sub
End Class
