''' <summary>
''' Lists cheque rows from the out_cheque_khodeman table in a grid and shows the sum of their
''' cheq_mablaq amounts. Load restores the saved grid layout and binds the grid to the table.
''' Closing writes that layout back under the same form Name. Button4 fills the table for a date
''' range and Button6 fills it with every row; each then calls calc to refresh the total. Button5
''' writes the loaded rows to XML and opens a print dialog, passing it its settings through Tag.
''' </summary>
Public Class cheque_out_mine_sarresid
    ''' <summary>
    ''' Escape closes the form, which raises FormClosing and so saves the grid layout.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.Escape
                Me.Close()
        End Select

    End Sub
    ''' <summary>
    ''' The settings are keyed by the form's Name, the same key Load reads. Errors are swallowed so
    ''' that closing is never blocked.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try

            public_objects.major.grid_sett_saver(DataGridView1, Name)

        Catch ex As Exception
        End Try

    End Sub
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            ' This must run before the next line, because the "cheq_mablaq" column is looked up by
            ' name on the grid it sets up.
            public_objects.major.grid_sett_loader(DataGridView1, Name, Cyvoro.out_cheque_khodeman, True, Out_cheque_khodemanBindingSource)
            ' "n0" shows amounts with group separators and no decimals, so 1234567.8 appears as
            ' 1,234,568.
            DataGridView1.Columns.Item("cheq_mablaq").DefaultCellStyle.Format = "n0"


            bed_sum_tb.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)


        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        d1_tb.Text = public_objects.major.current_date_read("olampus")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        d2_tb.Text = public_objects.major.current_date_read("olampus")
    End Sub

  

    ''' <summary>
    ''' When checked, the manual date panel is locked and the range runs from the fixed early date
    ''' "1301/01/01" to today. Unchecking clears both boxes, so Button4 rejects the search until
    ''' both are filled again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Panel1.Enabled = False
            d1_tb.Text = "1301/01/01"
            d2_tb.Text = public_objects.major.current_date_read("olampus")
        Else
            Panel1.Enabled = True
            d1_tb.Text = ""
            d2_tb.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' The empty filter sums every row now in the table, so the total follows the last fill.
    ''' Compute returns an Object, which is converted through dt_compute_to_double rather than cast
    ''' directly.
    ''' </summary>
    Sub calc()
        Try
            bed_sum_tb.Value = public_objects.major.dt_compute_to_double(Cyvoro.out_cheque_khodeman.Compute("SUM(cheq_mablaq)", ""))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString())
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Or evaluates both checks. If either mask is incomplete, the method stops before the
        ' progress indicator is shown.
        If Not public_objects.major.date_mask_is_full(d1_tb.Text) Or Not public_objects.major.date_mask_is_full(d2_tb.Text) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        public_objects.major.show_hide_progress(1)
        Try
            Out_cheque_khodemanTableAdapter.FillBy_sarresid(Cyvoro.out_cheque_khodeman, d1_tb.Text, d2_tb.Text)

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' calc runs even when the fill failed, so the total reflects whatever rows the table still
        ' holds.
        calc()
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        public_objects.major.show_hide_progress(1)
        Try
            ' Progress is hidden here as well because Exit Sub skips the hide at the end.
            If Cyvoro.out_cheque_khodeman.Rows.Count = 0 Then
                public_objects.major.show_hide_progress(2)
                MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            Dim ghesmat As New olampus_ns.print_select
            Dim p1, p2, p3 As String
            p1 = "از تاریخ: " + d1_tb.Text
            p2 = "تا تاریخ: " + d2_tb.Text
            p3 = "نام کاربر: " + public_objects.major.current_user_read("olampus")

            ' The dialog's settings are "@"-separated fields: table name, a filter, connection
            ' string, title, a flag, a permission value joined to 37, the three header lines,
            ' True, and the sort "ASC,num".
            ghesmat.Tag = Cyvoro.out_cheque_khodeman.TableName + "@num<1100" + "@" + My.Settings.mainConnectionString + "@لیست چک های پرداختی به مشتری @p@" + public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString + "37@" + p1 + "@" + p2 + "@" + p3 + "@True@ASC,num"
            ' The table's data is written to XML before the dialog opens.
            public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.out_cheque_khodeman.TableName)
            public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
            ' Progress is hidden before ShowDialog because the modal dialog blocks until it
            ' closes.
            public_objects.major.show_hide_progress(2)
            ghesmat.ShowDialog()
        Catch ex As Exception
            public_objects.major.show_hide_progress(2)
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Tag is set before ShowDialog so the search form already has it when it opens.
        My.Forms.customer_search_sub.Tag = "co"
        My.Forms.customer_search_sub.ShowDialog()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' This fills the table with no date filter, then recomputes the total from every row.
            Out_cheque_khodemanTableAdapter.Fill(Cyvoro.out_cheque_khodeman)
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        calc()
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1005\p10p_3_11_vb_out_cheque_sarresid_list.wmv"))
    End Sub
End Class
