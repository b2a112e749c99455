''' <summary>
''' Lists loan records from the vamtotalrep table of the Cyvoro dataset in DataGridView1, shown
''' through VamtotalrepBindingSource. The table is reloaded through the table adapter in full, by
''' number, by customer number or by customer-name pattern. Three radio buttons narrow the rows
''' already loaded with a binding-source filter on vam_status instead of querying again. After every
''' reload or filter, Label7 is set to the grid's row count. Grid settings are read on load and
''' saved on close under the form name, and function keys call the same reload, print and
''' installment handlers as the buttons.
''' </summary>
Public Class aqsat_list_betafkik

    ''' <summary>
    ''' Saves the grid settings under Me.Name, the same key the load handler passes to
    ''' grid_sett_loader; any error is ignored so closing is never blocked.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Refills the whole table with no criterion; the row count sits in its own Try, so Label7 is
    ''' set even when the fill fails.
    ''' </summary>
    Private Sub f12Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.VamtotalrepTableAdapter.Fill(Me.Cyvoro.vamtotalrep)
        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try
        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Form-level shortcuts: F12 reloads, F3 opens the installment list, F8 prints, Escape closes,
    ''' and Up or Down moves focus into the grid.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F12
                f12Button2_Click(sender, e)
            Case Keys.Escape
                Me.Close()
            Case Keys.Down, Keys.Up
                DataGridView1.Focus()
                DataGridView1.Select()
            Case Keys.F3
                f3Button4_Click(sender, e)
            Case Keys.F8
                f8Button3_Click(sender, e)
        End Select
    End Sub
    Private Sub vam_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Everything here shares one Try, so a column name the grid lacks stops the format
            ' lines after it and leaves those columns unformatted.
            major.grid_sett_loader(DataGridView1, Me.Name, Me.Cyvoro.vamtotalrep, True, VamtotalrepBindingSource)

            ' n0 shows amounts with group separators and no decimals, e.g. 1234567.6 becomes
            ' 1,234,568.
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
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Val reads only the leading number, so typing 12a queries with 12 and an empty box
            ' queries with 0.
            Me.VamtotalrepTableAdapter.FillBy_num(Me.Cyvoro.vamtotalrep, Val(TextBox1.Text))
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

            Me.VamtotalrepTableAdapter.FillBy_customer_num(Me.Cyvoro.vamtotalrep, Val(TextBox2.Text))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
        End Try

    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' The pattern always ends with %, so the typed text matches as a prefix under LIKE; with
        ' CheckBox1 checked a leading % is added as well, e.g. ali becomes %ali% and matches
        ' anywhere in the name.
        Dim arz_param As String = ""
        If CheckBox1.Checked Then
            arz_param = "%"
        Else
            arz_param = ""
        End If
        Try
            Me.VamtotalrepTableAdapter.FillBy_customer_name(Me.Cyvoro.vamtotalrep, arz_param & TextBox3.Text & "%")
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
            ' Clearing the filter shows every row currently loaded; no new query runs.
            VamtotalrepBindingSource.Filter = ""
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub rb_pre_month_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_pre_month.CheckedChanged
        Try
            ' Keeps rows whose status begins with this prefix. The two status patterns differ
            ' right after their shared first word, so no row matches both.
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

    Private Sub f8Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Printing needs at least one row; an empty grid only shows a notice.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", 64, "")
            Exit Sub
        End If

        Dim f As New olampus_ns.print_select
        Dim arz_date As String = "تاریخ گزارش: " & major.current_date_read("olampus")
        Dim arz_time As String = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        Dim arz_user As String = "نام کاربر: " & major.current_user_read("olampus")
        Dim rep_tozih As String = "گزارش وام ها "
        ' The print dialog receives its settings as one @-separated string: table name, row
        ' condition, connection string, title, a permission value followed by 37, date, time,
        ' user, True and the sort ASC,num.
        f.Tag = Me.Cyvoro.vamtotalrep.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & rep_tozih & "@p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & arz_date & "@" & arz_time & "@" & arz_user & "@True@ASC,num"
        major.grid_print_data_to_xml(Me.Cyvoro, Me.Cyvoro.vamtotalrep.TableName)
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        f.ShowDialog()
    End Sub

    Private Sub f3Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' The grid must hold a row before the installment list can open.
            If DataGridView1.RowCount = 0 Then
                MsgBox("کاربر گرامی : ابتدا باید مشتری را انتخاب نمایید", 64, "")
                Exit Sub
            End If
            ' The value in NumLabel1 is handed to the installment form through its Tag before that
            ' form opens modally.
            vam_aqsat_list.Tag = NumLabel1.Text
            vam_aqsat_list.ShowDialog()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

End Class
