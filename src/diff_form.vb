' Account reconciliation (مغایرت گیری حساب ها), opened from the balance sheet (gh_traznameh_rep): for each account of
' the balance sheet, the sum of all its documents in the period beside the sum of those that belong to a defined
' cash box (or, for the bank accounts, a defined bank); a difference means documents left without a cash box or bank.
Public Class diff_form

    ''' <summary>
    ''' Saves DataGridView2's layout under the form's name, then disposes the form. Each step has
    ''' its own empty Catch, so a failed save still lets Dispose run.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            major.grid_sett_saver(DataGridView2, Me.Name)
        Catch ex As Exception
        End Try
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Esc closes the form. F8 and F9 call the print and calculate handlers directly, passing the
    ''' KeyEventArgs in as their EventArgs.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F8
                f8Button3_Click(sender, e)
            Case Keys.F9
                f9Button1_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' grid_sett_loader binds diff_dt to DataGridView2 through BindingSource1 and restores the
    ''' layout saved on closing. The three amount columns then show whole numbers with group
    ''' separators ("n0"), and table_name, which holds each row's source view, is hidden. Any
    ''' failure here is swallowed and leaves the grid as it was loaded.
    ''' </summary>
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            major.grid_sett_loader(DataGridView2, Me.Name, diff_dt, True, BindingSource1)
            DataGridView2.Columns("kol_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("tarif_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("diff").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("table_name").Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both masked dates must be full before diff_calc runs. Or evaluates both sides, so both
        ' checks run every time.
        If ((major.date_mask_is_full(from_date.Text) = False) Or (major.date_mask_is_full(to_date.Text) = False)) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        major.show_hide_object_progress(0, Button1, "صبر کنید...")
        diff_calc(from_date.Text, to_date.Text)
        major.show_hide_object_progress(1, Button1, "صبر کنید...")
    End Sub

    ' One row per account of the balance sheet (rep_table_list rows "taraz"), in its order.
    Public Sub diff_calc(ByVal d1 As String, ByVal d2 As String)
        ' Clearing first stops repeated runs from stacking rows. It also restarts the row number,
        ' which is taken from Rows.Count + 1.
        diff_dt.Clear()
        Dim accounts As DataTable = major.fill_table("SELECT table_name, query_action, field_name, table_desc FROM rep_table_list WHERE filter_txt=? ORDER BY field_index, num", My.Settings.mainConnectionString, "taraz")
        For Each a As DataRow In accounts.Rows
            Dim view As String = a("table_name").ToString
            ' For example, query_action "Sum" with field_name "mablaq" gives "Sum(mablaq)", which
            ' becomes the select list of both queries below.
            Dim amount As String = a("query_action").ToString & "(" & a("field_name").ToString & ")"
            ' In the bank views and gh_cu_out_cheque sandoq_num holds the bank's code.
            Dim owner As String = IIf(view.StartsWith("gh_bank") Or view = "gh_cu_out_cheque", "bank_info", "sandoq")
            ' kol aggregates every document of the view dated in the range. tarif keeps only those
            ' whose sandoq_num appears among the num values of the owner table. So kol - tarif is
            ' the part with no matching owner.
            Dim kol As Double = major.dt_compute_to_double(major.fill_table("SELECT " & amount & " FROM " & view & " WHERE datee BETWEEN ? AND ?", My.Settings.mainConnectionString, d1, d2).Rows(0)(0))
            Dim tarif As Double = major.dt_compute_to_double(major.fill_table("SELECT " & amount & " FROM " & view & " WHERE (datee BETWEEN ? AND ?) AND sandoq_num IN (SELECT num FROM " & owner & ")", My.Settings.mainConnectionString, d1, d2).Rows(0)(0))
            ' Worked example: kol 5,000,000 and tarif 4,200,000 give diff 800,000 and the mismatch
            ' text, while equal sums give "-". The last value, view, fills the hidden table_name
            ' column.
            diff_dt.Rows.Add(diff_dt.Rows.Count + 1, a("table_desc").ToString, kol, tarif, kol - tarif, IIf(kol - tarif = 0, "-", "مغایرت دارد"), view)
        Next
        diff_dt.AcceptChanges()
        ' The verdict line depends only on this summed diff, not on each row separately.
        diff_sum.Value = major.dt_compute_to_double(diff_dt.Compute("Sum(diff)", ""))
        If diff_sum.Value = 0 Then tashkhis_tb.Text = "تشخیص : بدون مغایرت" Else tashkhis_tb.Text = "تشخیص : مغایرت دارد"
    End Sub

    Private Sub f8Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim print_select_form As New olampus_ns.print_select
        Dim str1 As String = "از تاریخ: " + from_date.Text
        Dim str2 As String = "تا تاریخ: " + to_date.Text
        Dim str3 As String = "تاریخ گزارش: " + major.current_date_read("olampus")
        Dim str4 As String = "مغایرت گیری حساب ها"
        ' print_select reads its job from this "@"-joined Tag: diff_dt's table name, the
        ' connection string, the title, the three header lines and "ASC,radif" for the sort.
        ' grid_print_data_to_xml then writes diff_dt's rows under that same table name before the
        ' dialog opens.
        print_select_form.Tag = diff_dt.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@" + str4 + "@p@" + major.version_permission_enabler(ver_line_reader(37)).ToString + "37@" + str1 + "@" + str2 + "@" + str3 + "@True@ASC,radif"
        major.grid_print_data_to_xml(diff_dt, diff_dt.TableName)
        print_select_form.ShowDialog()
    End Sub

    ''' <summary>
    ''' When checked, the range is fixed from "1301/01/01" to today and both boxes are locked. When
    ''' unchecked, both boxes are reset to the same placeholder text and unlocked for typing.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            from_date.Text = "1301/01/01"
            to_date.Text = major.current_date_read("olampus")
            from_date.Enabled = False
            to_date.Enabled = False
        Else
            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"
            from_date.Enabled = True
            to_date.Enabled = True
        End If
    End Sub
End Class
