' Lists cheques from the new_check table of the Cyvoro dataset, shows their total amount, and
' hands the list to a print dialog. Rows come either from a full load (Button1) or from a load
' limited by the two date boxes (Button4). Each load path calls calc afterwards so that the total
' box matches the rows now in the table. Long steps are wrapped in show_hide_progress(1) and
' show_hide_progress(2). The grid's settings are restored on load and saved on close.
Imports olampus_ns.public_objects

Public Class cheque_daryafti_sarresid

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Any exception from saving grid settings is swallowed, so closing the form is never blocked
    ''' by it.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A failure in any setup step silently skips the steps after it.
    ''' </summary>
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            grid_sett_loader(DataGridView1, Me.Name, Cyvoro.new_check, True, New_checkBindingSource)
            ' "n0" shows amounts with group separators and no decimals, so 1234567.8 appears as
            ' 1,234,568.
            DataGridView1.Columns("mablaq").DefaultCellStyle.Format = "n0"
            bed_sum_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        d1_tb.Text = current_date_read("olampus")
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        d2_tb.Text = current_date_read("olampus")
    End Sub
    ''' <summary>
    ''' Checking the box disables Panel1 and fills both date boxes with a fixed start text and
    ''' today's date. Unchecking it clears both boxes, so the user has to enter dates again before
    ''' filtering.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Panel1.Enabled = False
            d1_tb.Text = "1301/01/01"
            d2_tb.Text = current_date_read("olampus")
        Else
            Panel1.Enabled = True
            d1_tb.Text = ""
            d2_tb.Text = ""
        End If

    End Sub
    Sub calc()
        Try
            ' The empty filter string sums mablaq over every row currently loaded in new_check,
            ' whichever load filled it.
            bed_sum_tb.Value = dt_compute_to_double(Cyvoro.new_check.Compute("SUM(mablaq)", ""))
        Catch ex As Exception
            msg(ex.ToString)
        End Try
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' If either date box is incomplete, the method exits before the progress indicator is
        ' shown.
        If date_mask_is_full(d1_tb.Text) = False Or date_mask_is_full(d2_tb.Text) = False Then MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "") : Exit Sub
        show_hide_progress(1)
        Try
            New_checkTableAdapter.FillBy_sarresid(Cyvoro.new_check, d1_tb.Text, d2_tb.Text)
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        ' calc runs even when the fill throws, so the total reflects whatever rows the table still
        ' holds.
        calc()
        show_hide_progress(2)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        show_hide_progress(1)
        Try
            If Cyvoro.new_check.Rows.Count = 0 Then
                ' The indicator is hidden before the early exit, because Exit Sub skips the call
                ' at the end of the method.
                show_hide_progress(2)
                MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "") : Exit Sub
            End If
            Dim a, b, c As String
            Dim print_select As New olampus_ns.print_select
            a = "از تاریخ: " + d1_tb.Text
            b = "تا تاریخ: " + d2_tb.Text
            c = "نام کاربر: " + current_user_read("olampus")
            ' The Tag packs '@'-separated fields in this order: table name, a num condition,
            ' connection string, title, a flag, a permission value followed by 37, three header
            ' lines, True, and a sort spec.
            print_select.Tag = Cyvoro.new_check.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@لیست چک های دریافتی از مشتری @p@" + version_permission_enabler(ver_line_reader(37)).ToString + "37@" + a + "@" + b + "@" + c + "@True@ASC,num"
            ' The grid data is written to XML before the dialog opens.
            grid_print_data_to_xml(Cyvoro, Cyvoro.new_check.TableName)
            sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
            show_hide_progress(2)
            print_select.ShowDialog()
        Catch ex As Exception
            show_hide_progress(2)
            msg(ex.ToString)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        customer_search_sub.Tag = "cd"
        customer_search_sub.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        show_hide_progress(1)
        Try
            ' Loads rows with no date limit.
            New_checkTableAdapter.Fill(Cyvoro.new_check)
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        calc()
        show_hide_progress(2)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1005\p11p_3_12_vb_in_cheque_sarresid_list.wmv"))
    End Sub

End Class
