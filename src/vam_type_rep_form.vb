''' <summary>
''' Loan-type summary report form: loading restores the grid layout and fills vam_type_rep, F9 fills
''' each listed loan type's loan total, fee total and loan count from the vam table for a date
''' range, and calc then sums them into two total boxes. F8 packs the report settings into the print
''' dialog's Tag and writes the grid data to XML before showing it. Closing saves the grid layout.
''' </summary>
Public Class vam_type_rep_form

    ''' <summary>
    ''' F8 and F9 call the print and refresh handlers directly, passing the key event as their
    ''' EventArgs; Escape closes the form.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.F9
                f9Button1_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_FormClosing(ByVal sender As Object, _
ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any failure saving the grid layout is swallowed, so it cannot stop the form from
        ' closing.
        Try
            public_objects.major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            public_objects.major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.vam_type_rep, True, Vam_type_repBindingSource)
            bed_sum_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            C1TextBox1.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            ' "c0" shows the sums as currency with no decimals and "n0" shows the count as a whole
            ' number.
            DataGridView1.Columns("sum_vam_mablaq").DefaultCellStyle.Format = "c0"
            DataGridView1.Columns("sum_karmozd_mablaq").DefaultCellStyle.Format = "c0"
            DataGridView1.Columns("CountOfnum").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' The fill sits outside the Try, so a failure here is not reported through msg like the
        ' setup errors above.
        Me.Vam_type_repTableAdapter.FillBy(Cyvoro.vam_type_rep)
    End Sub
    ''' <summary>
    ''' Totals over every row of vam_type_rep, e.g. rows with 1000 and 2500 in sum_vam_mablaq put
    ''' 3500 in bed_sum_tb; it must run after customer_data_loader so the sums are current.
    ''' </summary>
    Sub calc()
        Try
            bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.vam_type_rep.Compute("SUM(sum_vam_mablaq)", ""))
            C1TextBox1.Value = public_objects.major.dt_compute_to_double(Cyvoro.vam_type_rep.Compute("SUM(CountOfnum)", ""))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then
            Dim MSGG As String
            MSGG = ("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد")
            MsgBox(MSGG, MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim print_select_form As New olampus_ns.print_select
        Dim i6 = "از تاریخ: " & from_date.Text
        Dim i7 = "تا تاریخ: " & to_date.Text
        Dim i8 = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
        Dim i15 = Me.Text
        ' The Tag joins its fields with "@": table name, filter num<1100, connection string, form
        ' title, "p", the permission value followed directly by "37", the two range lines, the
        ' report date, "True" and the sort "ASC,num".
        print_select_form.Tag = Cyvoro.vam_type_rep.TableName & "@" & "num<1100" & "@" & My.Settings.mainConnectionString & "@" & i15 & "@" & "p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & i6 & "@" & i7 & "@" & i8 & "@" & "True@ASC,num"
        ' The XML is written before the dialog opens, so printing uses the values last computed.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.vam_type_rep.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        print_select_form.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both ends set to today gives a one-day range.
        from_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
        to_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Checked means the whole range from 1301/01/01 to today, with the date inputs and the
            ' today button locked.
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

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A date that fails the mask check stops the run before any query is sent.
        If public_objects.major.date_mask_is_full(from_date.Text) = False Or public_objects.major.date_mask_is_full(to_date.Text) = False Then
            Dim MSGG As String
            MSGG = ("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ")
            MsgBox(MSGG, MsgBoxStyle.Information, "")
            Exit Sub
        End If
        customer_data_loader(from_date.Text, to_date.Text)
        calc()
    End Sub

    ''' <summary>
    ''' Rows must already be loaded, as only existing rows are updated. For num 5 and dates
    ''' 1402/01/01 to 1402/12/29 the filter is "([datee] BETWEEN '1402/01/01' AND '1402/12/29') AND
    ''' ([vam_type_code]=5)". The dates are compared as text, which keeps fixed-width yyyy/mm/dd
    ''' values in date order.
    ''' </summary>
    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String)
        public_objects.major.show_hide_progress(1, "در حال پردازش اطلاعات")
        Cyvoro.gh_rooznameh.Clear()
        Try
            Dim tmp6 As String = "([datee] BETWEEN  '" + d1 + "'" + "  AND  " + "'" + d2 + "')"
            Dim tmp7 As String
            Dim tmp5 As Integer
            Dim tmp8 As Double
            For myin As Integer = 0 To Cyvoro.vam_type_rep.Rows.Count - 1
                tmp5 = CInt(public_objects.major.dt_compute_to_double(Cyvoro.vam_type_rep.Rows(myin)("num")))
                tmp7 = tmp6 + " AND " + "([vam_type_code]=" + tmp5.ToString + ")"
                tmp8 = public_objects.major.sql_agre_query("vam", "SUM([vam_mablaq])", tmp7, My.Settings.mainConnectionString2, 0)
                Cyvoro.vam_type_rep.Rows(myin).Item("sum_vam_mablaq") = tmp8.ToString
                tmp8 = public_objects.major.sql_agre_query("vam", "SUM([karmozd_amount])", tmp7, My.Settings.mainConnectionString2, 0)
                Cyvoro.vam_type_rep.Rows(myin).Item("sum_karmozd_mablaq") = tmp8.ToString
                tmp8 = public_objects.major.sql_agre_query("vam", "COUNT(num)", tmp7, My.Settings.mainConnectionString2, 0)
                Cyvoro.vam_type_rep.Rows(myin).Item("CountOfnum") = tmp8.ToString
                ' Each row costs three queries, so DoEvents lets the window repaint between rows.
                Application.DoEvents()
            Next

            ' Accepting changes marks the computed values as unchanged rather than pending edits.
            Cyvoro.vam_type_rep.AcceptChanges()
        Catch ex As Exception
            ' On error the progress display is hidden here and again after the Try.
            public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1012\p3p_6_15_reps_vam_type_count.wmv"))
    End Sub
End Class
