''' <summary>
''' A Windows Forms report over Cyvoro.traznameh_dt, bound to DataGridView2 through BindingSource1,
''' that totals the bed and bes columns for a date range. Load restores the saved grid layout and
''' calls traz_init. F9 (Button1) validates the dates, recomputes the table with traz_calc and then
''' fills the totals in sum_calc. F8 (Button3) exports the table and opens olampus_ns.print_select,
''' and clicking a row's cell in column 0 opens gh_common_rep with a per-row Tag. Closing removes
''' butt_col before saving the layout.
''' </summary>
Public Class gh_traznameh_rep



    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'grid view state and properties saver when form is closing


        Try
            ' The button column leaves the grid before the saver runs, so the layout it records
            ' does not contain butt_col.
            DataGridView2.Columns.Remove("butt_col")
        Catch ex As Exception
        End Try


        Try
            'save grid setting 
            major.grid_sett_saver(DataGridView2, Me.Name)
        Catch ex As Exception
        End Try


        Try

            'disposing form to save memory if application is run long period of time
            Me.Dispose()
        Catch ex As Exception
        End Try


    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' KeyEventArgs is passed on as the plain EventArgs that the click handlers take.
        Select Case e.KeyCode

            Case Keys.Escape

                Me.Close()
            Case Keys.F8

                f8Button3_Click(sender, e)
            Case Keys.F9

                f9Button1_Click(sender, e)

        End Select

    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'grid view state and properties loader warped in try and catch so that e.x. in case of empty table this function would`t abort program
        Try
            'loading grid setting automaticly
            major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro.traznameh_dt, True, BindingSource1)

            ' Thousands separators with no decimal places; without these lines the two amounts
            ' show as raw numbers.
            DataGridView2.Columns("bed").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("bes").DefaultCellStyle.Format = "n0"

            mandeh_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            bed_sum_tb.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            bes_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
        Catch ex As Exception
        End Try

        Try
            ' This only moves where butt_col is displayed and leaves its collection index
            ' unchanged, which is what the click handler tests.
            butt_col.DisplayIndex = DataGridView2.ColumnCount - 1
        Catch ex As Exception
        End Try


        ' This uses the same table and "taraz" key that traz_calc receives on F9.
        traz_init(Cyvoro.traznameh_dt, "taraz")
        ver()
    End Sub
    Sub ver()

        versioning_button_with_image(New Button() {Button2})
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
        Dim str4 As String = "گزارش کارکرد کلی صندوق "

        ' print_select reads this '@'-separated string, so the order of its fields must not
        ' change.
        print_select_form.Tag = Cyvoro.traznameh_dt.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@" + str4 + "@p@" + major.version_permission_enabler(ver_line_reader(37)).ToString + "37@" + str1 + "@" + str2 + "@" + str3 + "@True@ASC,radif"

        ' The grid data is written to XML before the dialog opens, so the dialog has current rows
        ' to print.
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.traznameh_dt.TableName)
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        print_select_form.ShowDialog()
    End Sub

    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or evaluates both checks, and either incomplete date shows a message and stops before
        ' any calculation runs.
        If ((major.date_mask_is_full(from_date.Text) = False) Or (major.date_mask_is_full(to_date.Text) = False)) Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        major.show_hide_object_progress(0, Button1, "صبر کنید...")

        ' sum_calc depends on this call having refreshed traznameh_dt first, so these two calls
        ' must stay in this order.
        traz_calc(Cyvoro.traznameh_dt, from_date.Text, to_date.Text, 0, True, "taraz")
        sum_calc()
        major.show_hide_object_progress(1, Button1, "صبر کنید...")
    End Sub
    Private Sub sum_calc()
        Try
            bed_sum_tb.Value = major.dt_compute_to_double(Cyvoro.traznameh_dt.Compute("Sum(bed)", ""))
            bes_sum.Value = major.dt_compute_to_double(Cyvoro.traznameh_dt.Compute("Sum(bes)", ""))
            ' The result is bes minus bed; for example, bes 500 and bed 800 give -300, which
            ' selects the label for a negative balance.
            mandeh_sum.Value = bes_sum.Value - bed_sum_tb.Value
            ' Exactly one of the three sign tests matches, so tashkhis_tb always receives one
            ' label.
            If mandeh_sum.Value < 0 Then : tashkhis_tb.Text = "تشخیص : بد" : End If
            If mandeh_sum.Value > 0 Then : tashkhis_tb.Text = "تشخیص : بس" : End If
            If mandeh_sum.Value = 0 Then : tashkhis_tb.Text = "تشخیص : برابر" : End If
        Catch ex As Exception
            ' Any failure while computing is shown as the full exception text instead of being
            ' swallowed like the Load errors.
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' When checked, the range is fixed from 1301/01/01 to today's date and both fields are
        ' locked. Unchecking puts the same fixed text in both fields and unlocks them.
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

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' e.ColumnIndex is the column's position in the Columns collection, not its display
        ' position. RowIndex -1 is the header, so header clicks are excluded.
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then

            gh_common_rep.StartPosition = FormStartPosition.CenterScreen

            ' The dates are copied into gh_common_rep before they are validated, so a failed check
            ' leaves them set on a form that is never shown.
            gh_common_rep.from_date.Text = from_date.Text
            gh_common_rep.to_date.Text = to_date.Text
            If ((major.date_mask_is_full(from_date.Text) = False) Or (major.date_mask_is_full(to_date.Text) = False)) Then
                MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information, "")
                Exit Sub
            End If


            ' Each grid row maps to a fixed Tag for gh_common_rep, for example row 1 to 4 and row
            ' 2 to 1. Rows past 15 match no case and leave Tag unchanged.
            Select Case e.RowIndex
                Case 0
                    gh_common_rep.Tag = 0
                Case 1

                    gh_common_rep.Tag = 4
                Case 2
                    gh_common_rep.Tag = 1
                Case 3
                    gh_common_rep.Tag = 7
                Case 4
                    gh_common_rep.Tag = 9
                Case 5
                    gh_common_rep.Tag = 11
                Case 6
                    gh_common_rep.Tag = 10
                Case 7
                    gh_common_rep.Tag = 8
                Case 8
                    gh_common_rep.Tag = 6
                Case 9
                    gh_common_rep.Tag = 5
                Case 10
                    gh_common_rep.Tag = 3
                Case 11
                    gh_common_rep.Tag = 2
                Case 12
                    gh_common_rep.Tag = 12
                Case 13
                    gh_common_rep.Tag = 15
                Case 14
                    gh_common_rep.Tag = 13
                Case 15
                    gh_common_rep.Tag = 14

            End Select
            gh_common_rep.table_name = "gh_sandoq"
            gh_common_rep.Button5.Hide()

            gh_common_rep.ShowDialog()
            ' After disposal, the next use of the default instance gh_common_rep creates a new
            ' form.
            gh_common_rep.Dispose()

        End If

    End Sub

    Private Sub DataGridView2_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.ColumnHeaderMouseClick
        ' Any sort held by BindingSource1 is cleared on each header click.
        BindingSource1.RemoveSort()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        major.button_context_menu(Button5, help_cm)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' diff_form opens without blocking, as an MDI child of main.
        diff_form.MdiParent = main
        diff_form.Show()
    End Sub

    Private Sub روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Click
        ' The relative path is resolved by major.pathh before major.movie_player plays the
        ' tutorial video.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1015\p2p_6_33_reps_sandoq_traznameh.wmv"))
    End Sub

    Private Sub روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1022\p2p_new_convert_notes.wmv"))
    End Sub
End Class
