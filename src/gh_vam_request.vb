''' <summary>
''' Shows loan requests with a chosen payment status whose dates fall in a chosen range, and totals
''' their cash by status. The search button or F9 checks both dates, turns the combo index into a
''' LIKE pattern, refills the vam_request table through the adapter and then calls sum_calc, which
''' works only on the rows now in memory. Grid layout is loaded on open and saved on close under the
''' form's Name, so both calls share one settings key.
''' </summary>
Public Class gh_vam_request

    ''' <summary>
    ''' Each step has its own Try, so a failure while saving the grid settings still lets Dispose
    ''' run.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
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
        ' Escape closes the form, while F8 and F9 run the same handlers as the print and search
        ' buttons.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.F9
                f9Button1_Click(sender, e)
        End Select
    End Sub
    Private Sub vam_total_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            public_objects.major.grid_sett_loader(Me.DataGridView2, Me.Name, Me.Cyvoro.vam_request, True, Me.Vam_requestBindingSource)
            Me.DataGridView2.Columns("cash").DefaultCellStyle.Format = "n0"
            Me.DataGridView2.Columns("mandeh").DefaultCellStyle.Format = "n0"
            Me.DataGridView2.Columns("avg_mablaq").DefaultCellStyle.Format = "n0"
            Me.bed_sum_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            Me.bes_sum.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        Catch ex As Exception
        End Try
        ' Runs outside the Try, so it still happens if any grid setup step above throws.
        My.Forms.main.msg_panelPanel3.Hide()
        ' Sets the status filter to index 0 on open, so a search without touching the combo uses
        ' that first pattern.
        Me.ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Printing an empty grid would produce an empty report, so it stops here with a message.
        If Me.DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim pr As New olampus_ns.print_select
        Dim pr_from_date As String = "از تاریخ: " & from_date.Text
        Dim pr_to_date As String = "تا تاریخ: " & to_date.Text
        Dim pr_date As String = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
        Dim pr_hading As String = "گزارش عملکرد و فعالیت های روزانه صندوق "

        ' The print dialog reads its settings from this '@'-separated Tag string, so the order of
        ' the pieces must match what that dialog splits out.
        pr.Tag = Me.Cyvoro.vam_request.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & pr_hading & "@p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & pr_from_date & "@" & pr_to_date & "@" & pr_date & "@" & "True" & "@" & "ASC" & "," & "num"
        ' The grid's data is written to XML before the dialog opens, since the dialog prints from
        ' what was exported here.
        public_objects.major.grid_print_data_to_xml(Me.Cyvoro, Me.Cyvoro.vam_request.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        pr.ShowDialog()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        from_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
        to_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
    End Sub
    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or is not short-circuiting, so both date fields are checked every time, and either one
        ' failing stops the search.
        If Not public_objects.major.date_mask_is_full(from_date.Text) Or Not public_objects.major.date_mask_is_full(to_date.Text) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim condition As String = ""
        Select Case Me.ComboBox1.SelectedIndex
            Case 0
                condition = "در%"
            Case 1
                condition = "پرد%"
            Case 2
                condition = "انصر%"
            Case 3
                ' A lone % matches any paid_status, so index 3 fetches all statuses; an index
                ' outside 0 to 3 leaves the pattern empty.
                condition = "%%"
        End Select


        Me.Vam_requestTableAdapter.FillBy_paid_st_date(Me.Cyvoro.vam_request, from_date.Text, to_date.Text, condition)
        ' The totals must come after the fill, because they are computed from the table in memory
        ' and not from the database.
        sum_calc()
    End Sub

    Sub sum_calc()
        ' These patterns are fixed and do not follow ComboBox1, so each total sums only the loaded
        ' rows whose status matches its own prefix.
        Dim Filter_expresion1 As String = "[paid_status] Like 'در%'"
        Dim Filter_expresion2 As String = "[paid_status] Like 'پر%'"
        Dim Filter_expresion3 As String = "[paid_status] Like 'انصر%'"
        Try
            bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.vam_request.Compute("Sum([cash])", Filter_expresion1))
            bes_sum.Value = public_objects.major.dt_compute_to_double(Cyvoro.vam_request.Compute("Sum([cash])", Filter_expresion2))
            enserafi_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.vam_request.Compute("Sum([cash])", Filter_expresion3))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' This counts every loaded row, whatever its status, so it can exceed the rows covered by
        ' the three totals.
        row_countt.Text = "تعداد ردیف: " & Cyvoro.vam_request.Rows.Count.ToString
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' When checked, the range runs from a fixed early date to today, and the date fields and
        ' the today button are locked so the range can't be changed.
        If Me.CheckBox1.Checked Then
            from_date.Text = "1301/01/01"
            to_date.Text = public_objects.major.current_date_read("olampus")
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

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1012\p7p_6_19_reps_vam_request_rep.wmv"))
    End Sub
End Class
