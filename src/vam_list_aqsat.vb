''' <summary>
''' A loan list form whose grid shows the vamtotalrep table through VamtotalrepBindingSource,
''' refilled by the table adapter on F12 and by its FillBy queries as any of the three search boxes
''' changes. The radio buttons narrow the loaded rows only through the binding source Filter,
''' without querying again. Label7 is reset to the grid row count after each refill or filter. F2
''' opens the vam_aqsat_naqd dialog and then reloads. The print menu builds a Tag string for
''' print_select and exports either the filtered loan rows or the installments of one loan.
''' </summary>
Public Class vam_list_aqsat
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The layout is saved under this form's Name, the same key the Load handler reads
            ' back, and failures are ignored so that closing always continues.
            major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception

        End Try


        Try
            Dispose()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub f2Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' An empty grid has no current loan, so the dialog is not opened.
            If DataGridView1.RowCount = 0 Then
                MsgBox("کاربر گرامی : ابتدا باید مشتری را انتخاب نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            End If

            vam_aqsat_naqd.ShowDialog()
            vam_aqsat_naqd.Dispose()
            ' Fill rebuilds the table and moves the current position, so the index is saved first
            ' and restored afterwards. It is the row index that comes back, not the same record,
            ' if the order changed.
            Dim I As Integer = VamtotalrepBindingSource.Position
            VamtotalrepTableAdapter.Fill(Cyvoro.vamtotalrep)
            VamtotalrepBindingSource.Position = I
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub f12Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' A failed reload shows a short message instead of the exception text, and the row
            ' count below is still refreshed.
            VamtotalrepTableAdapter.Fill(Cyvoro.vamtotalrep)
        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try


        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' F12, F2 and F9 call the same handlers as their buttons. F8, F10 and F11 are matched but do
    ''' nothing.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F12
                f12Button2_Click(sender, e)
            Case Keys.F2
                f2Button1_Click(sender, e)
            Case Keys.F9
                Button3_Click(sender, e)
            Case Keys.F8

            Case Keys.F10

            Case Keys.F11

            ' Up and Down only move focus to the grid so that arrow keys then move between rows.
            Case Keys.Up
                DataGridView1.Focus()
                DataGridView1.Select()
            Case Keys.Down
                DataGridView1.Focus()
                DataGridView1.Select()

            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub vam_list_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The loader receives both the table and the binding source, so the grid's layout and
            ' its data source are set up in one call.
            major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.vamtotalrep, True, VamtotalrepBindingSource)
            ' "n0" shows amounts with group separators and no decimals, e.g. 1234567.6 shows as
            ' 1,234,568. A missing column throws and skips the remaining formats.
            DataGridView1.Columns("aqsat_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("SumOfqest_amount").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("first_qest_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("karmozd_amount").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("varizi_vam_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("per_qest_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("aqsat_mandeh_sum").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("karmozd_dar_sum").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("karmozd_mandeh").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("aqsat_daryafti_pure").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("vam_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("per_qest_karmozd").DefaultCellStyle.Format = "n0"

        Catch ex As Exception

        End Try
        ' ver runs outside the Try, so the print menu is still set up if loading the layout
        ' failed.
        ver()
    End Sub

    Sub ver()
        Try
            versioning_contextmenu(print_cm)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Val reads leading digits only, so "12a" searches 12 and an empty box searches 0.
            VamtotalrepTableAdapter.FillBy_num(Cyvoro.vamtotalrep, Val(TextBox1.Text))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            VamtotalrepTableAdapter.FillBy_customer_num(Cyvoro.vamtotalrep, Val(TextBox2.Text))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Y decides whether the name must start with the typed text or only contain it.
        Dim Y As String = ""
        If CheckBox1.Checked = True Then
            Y = "%"
        Else
            Y = ""
        End If

        Try
            ' With CheckBox1 checked, "ali" becomes the pattern "%ali%". Unchecked, it becomes
            ' "ali%".
            VamtotalrepTableAdapter.FillBy_customer_name(Cyvoro.vamtotalrep, Y & TextBox3.Text & "%")

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rb_pre_week_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_pre_week.CheckedChanged
        Try
            ' Clearing the filter shows every loaded row, and it keeps whatever the last FillBy
            ' query loaded.
            VamtotalrepBindingSource.Filter = ""
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub rb_pre_month_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_pre_month.CheckedChanged
        Try
            ' Keeps only rows whose vam_status begins with this status text. rb_all uses a
            ' different prefix.
            VamtotalrepBindingSource.Filter = "[vam_status] Like 'تسویه نشد%'"
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub rb_all_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_all.CheckedChanged
        Try
            VamtotalrepBindingSource.Filter = "[vam_status] Like 'تسویه شد%'"
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        major.button_context_menu(Button5, help_cmenu)
    End Sub

    Private Sub روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p1p_4_16_vam_aqsat_take.wmv"))

    End Sub

    Private Sub نکاتتکمیلیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نکاتتکمیلیToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p2p_4_17_vam_aqsat_status_tasvieh.wmv"))

    End Sub

    Private Sub روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p3p_4_18_vam_aqsat_print.wmv"))

    End Sub

    Private Sub روشپرداختچکخودمانبهمشتریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشپرداختچکخودمانبهمشتریToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p4p_4_19_vam_aqsat_grid_layout_save.wmv"))

    End Sub

    Private Sub روشتسویهوامهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشتسویهوامهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1008\p1p_4_20_vam_tasvieh.wmv"))

    End Sub

    Private Sub f9ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The print menu handlers stop early when there is nothing to print, before any dialog or
        ' export is prepared.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")

            Exit Sub
        End If
        Dim PSEL As New olampus_ns.print_select
        Dim MA, MB, MC As String
        Dim DT2 As New cyvoro
        ' The current sort and filter are turned into a new table and merged into a separate
        ' dataset, so the print shows exactly what the grid shows.
        DT2.vamtotalrep.Merge(major.dt_dataview_to_datatable(Cyvoro.vamtotalrep, VamtotalrepBindingSource.Sort, VamtotalrepBindingSource.Filter))
        Dim ANOP As String
        MA = "تاریخ گزارش: " & major.current_date_read("olampus")
        MB = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        MC = "نام کاربر: " & major.current_user_read("olampus")
        ' The title takes the text of the first checked radio button in the order rb_all,
        ' rb_pre_month, rb_pre_week. If none is checked, only the prefix is used.
        ANOP = "گزارش " + IIf(rb_all.Checked = True, rb_all.Text, IIf(rb_pre_month.Checked = True, rb_pre_month.Text, IIf(rb_pre_week.Checked = True, rb_pre_week.Text, "")))
        ' The fields are joined by "@": table name, "num<1100", connection string, title, "p",
        ' then the permission result followed directly by "37", the three header lines, "True",
        ' and "ASC,num".
        PSEL.Tag = Cyvoro.vamtotalrep.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & ANOP & "@p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & MA & "@" & MB & "@" & MC & "@True@ASC,num"
        ' Only the filtered copy in DT2 is exported, under the real table's name.
        major.grid_print_data_to_xml(DT2, Cyvoro.vamtotalrep.TableName)

        ' Setting slot 26 is written with a help video path before the print dialog opens.
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        PSEL.ShowDialog()
    End Sub

    Private Sub f8ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")

            Exit Sub
        End If
        Dim AqTN As New zaltatra.cyvoroTableAdapters.aqsatTableAdapter
        ' The installment table in the form's own dataset is replaced by the installments of the
        ' loan number in NumLabel1, read with Val.
        AqTN.FillBy_vam_number(Cyvoro.aqsat, Val(NumLabel1.Text))
        ' A loan with no recorded installments leaves nothing to print, so the dialog is skipped.
        If Cyvoro.aqsat.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : برای این وام هیچ قسطی ثبت نشده است", MsgBoxStyle.Information, "")

            Exit Sub
        End If
        Dim PSEL As New olampus_ns.print_select
        Dim MA, MB, MC As String
        MA = "تاریخ گزارش: " & major.current_date_read("olampus")
        MB = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        MC = "نام کاربر: " & major.current_user_read("olampus")
        PSEL.Tag = Cyvoro.aqsat.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & "لیست اقساط پرداختی توسط مشتری " & "@p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & MA & "@" & MB & "@" & MC & "@True@ASC,num"
        ' Unlike F9, the whole dataset is exported, with aqsat named as the table to print.
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.aqsat.TableName)

        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")


        PSEL.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Button3 and F9 only show the print menu. Printing starts from its items.
        major.button_context_menu(Button3, print_cm)

    End Sub
End Class
