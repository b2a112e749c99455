''' <summary>
''' A report form lists received installment rows from the gh_cu_aqsat_dayafti_pre table in
''' DataGridView2 for a date range, either for one sandoq chosen in ComboBox1 or for all of them.
''' Loading the form fills the sandoq list and restores the saved grid layout, and closing it saves
''' that layout. F9 or Button1 checks both dates, then customer_data_loader refills the table,
''' numbers the rows and updates the count. F8 or Button2 packs the report settings into the print
''' form's Tag, writes the table to XML and opens the print dialog. Two checkboxes lock the date
''' range or switch off the sandoq filter.
''' </summary>
Public Class gh_aqsat_total_rep
    Public movie_fn As String
    Public table_name As String

    ''' <summary>
    ''' The layout is saved under Me.Name, the same key the Load handler reads back. Errors from
    ''' saving or disposing are ignored, so closing still goes ahead.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        try
            public_objects.major.grid_sett_saver(DataGridView2, Me.Name)
        catch ex As Exception

        End try
        try
            MyBase.Dispose()
        catch ex As Exception

        End try
    End Sub

    ''' <summary>
    ''' F8 and F9 call the print and search handlers directly and pass the key event args on as
    ''' EventArgs.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case (e.KeyCode)
            Case Keys.Escape
                me.Close()
            Case Keys.F8
                f8Button2_Click(sender, e)
            Case Keys.F9
                f9Button1_Click(sender, e)
        End Select
    End Sub
    Private Sub me_rep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill is outside the Try, so a failure here is not hidden the way the grid setup
        ' errors below are.
        SandoqTableAdapter.Fill(Cyvoro.sandoq)
        try
            public_objects.major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro.gh_cu_aqsat_dayafti_pre, True, Gh_cu_aqsat_dayafti_preBindingSource)
            ' The "n0" format shows the four money columns with group separators and no decimals,
            ' so 1234567.8 appears as 1,234,568.
            DataGridView2.Columns.Item("qest_daryafti_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns.Item("per_daryafti_karmozd").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns.Item("pure_qest_daryafti").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns.Item("dirkard_sum").DefaultCellStyle.Format = "n0"
        catch ex As Exception

        End try

        main.msg_panelPanel3.Hide()
    End Sub

    Private Sub f8Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty grid only shows an information message, and no print form is opened.
        if DataGridView2.Rows.Count=0 then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد",vbInformation,"")
            Exit Sub
        end if
        Dim frm1 As new olampus_ns.print_select
        Dim from_date_msg As String = "از تاریخ: " & from_date.Text
        Dim to_date_msg As String = "تا تاریخ: " & to_date.Text
        Dim date_msg As String = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
        Dim form_type_msg As String = "گزارش " & ComboBox1.Text
        Dim main_table_name As String = Cyvoro.gh_cu_aqsat_dayafti_pre.TableName
        Cyvoro.gh_cu_aqsat_dayafti_pre.Merge(Cyvoro.gh_cu_aqsat_dayafti_pre)
        ' The Tag joins its fields with "@" in a fixed order: table, row filter, connection,
        ' title, flags, sort. The permission value and "37" are joined with no separator between
        ' them.
        frm1.Tag = main_table_name & "@num<1100@" & My.Settings.mainConnectionString & "@" & form_type_msg & "@p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).toString & "37@" & from_date_msg & "@" & to_date_msg & "@" & date_msg & "@True@ASC,num"
        public_objects.major.grid_print_data_to_xml(Cyvoro,main_table_name)
        public_objects.major.sett_writer2_all(26,"data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv","olampus")
        frm1.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both dates are set to today, so the next search covers a single day.
        from_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
        to_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
    End Sub

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Either date failing the mask check stops the search before any query runs.
        if not public_objects.major.date_mask_is_full(from_date.Text) or not public_objects.major.date_mask_is_full(to_date.Text) then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ",vbOKonly+vbInformation,"")
            exit sub
        end if
        customer_data_loader(from_date.Text, to_date.Text,CInt(ComboBox1.SelectedValue),all_sandoq_cb.Checked)
    End Sub
    ''' <summary>
    ''' The method clears the table first, so results from earlier searches do not pile up. When a
    ''' step fails, the progress panel is hidden and the exception text is shown, but the method
    ''' keeps going, so the count label and the final hide still run.
    ''' </summary>
    Public Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String, ByVal sandoq_num As Integer, ByVal all_sandoq As Boolean)
        public_objects.major.show_hide_progress(1,"در حال پردازش اطلاعات")
        Cyvoro.gh_cu_aqsat_dayafti_pre.Clear()
        Try
            Dim where_string As String
            ' When all_sandoq is True, sandoq_num is ignored and only the datee range filters the
            ' rows.
            if all_sandoq = True Then
                where_string = "[datee] BETWEEN '" & d1 & "' AND '" & d2 & "'"
            Else
                where_string = "([datee] BETWEEN '" & d1 & "' AND '" & d2 & "') AND ([sandoq_num]=" & sandoq_num.ToString & ")"
            End if
            Cyvoro.gh_cu_aqsat_dayafti_pre.Merge(public_objects.major.sql_table_return_query("gh_cu_aqsat_dayafti_pre", "gh_cu_aqsat_dayafti_pre.*", where_string, My.Settings.mainConnectionString))
        Catch ex As Exception
            public_objects.major.show_hide_progress(2,"در حال پردازش اطلاعات")
            public_objects.major.msg(ex.toString)
        End Try
        Try
            ' Rows are numbered in table order, so three rows get radif 1, 2 and 3. AcceptChanges
            ' then keeps this numbering from counting as pending edits.
            For i As Integer = 0 To Cyvoro.gh_cu_aqsat_dayafti_pre.Rows.Count - 1
                Cyvoro.gh_cu_aqsat_dayafti_pre.Rows(i)("radif") = i + 1
            Next
            Cyvoro.gh_cu_aqsat_dayafti_pre.AcceptChanges()
        Catch ex As Exception
            public_objects.major.show_hide_progress(2,"در حال پردازش اطلاعات")
            public_objects.major.msg(ex.toString)
        End Try
        row_countt.Text = "تعداد اسناد: " & Cyvoro.gh_cu_aqsat_dayafti_pre.Rows.Count.ToString
        public_objects.major.show_hide_progress(2,"در حال پردازش اطلاعات")
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' When checked, the range runs from a fixed early date to today and the date controls are
        ' locked. When unchecked, both fields get a placeholder value and are unlocked.
        if CheckBox1.Checked = true then
            from_date.Text = "1301/01/01"
            to_date.Text= public_objects.major.current_date_read("olampus")
            from_date.Enabled = False
            to_date.Enabled = False
            Button4.Enabled = False
        else
            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"
            from_date.Enabled = True
            to_date.Enabled = True
            Button4.Enabled = True
        end if
    End Sub

    ''' <summary>
    ''' The search runs again only when Val of the label text is 0, and Val also gives 0 for text
    ''' that is not a number.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Text = "گزارش  " & ComboBox1.Text
        if val(form_type_lbl.Text) = 0 then
            f9Button1_Click(sender,e)
        end if
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        public_objects.major.movie_player(movie_fn)
    End Sub

    Private Sub all_sandoq_cb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles all_sandoq_cb.CheckedChanged
        ' The combo is disabled because the loader ignores the selected sandoq whenever this box
        ' is checked.
        if all_sandoq_cb.Checked = true then
            ComboBox1.Enabled = False
        else
            ComboBox1.Enabled = True
        end if
    End Sub
End Class
