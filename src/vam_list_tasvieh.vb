''' <summary>
''' Lists loans from the vamtotalrep table in a grid and lets the user search them, narrow them by
''' settlement status, print them, and open a loan's status or installment dialogs. Each text search
''' reloads the table through its own table adapter query and records its kind in last_search. The
''' edit handler uses that value to repeat the same search after its dialog closes and then
''' reselects the edited loan. The three radio buttons only filter rows already loaded, through the
''' binding source, without querying again. The search, show-all and filter handlers write the
''' visible row count to Label7. Grid settings are loaded on Load and saved on FormClosing, and F2,
''' F3, F8 and F12 run the same handlers as the buttons.
''' </summary>
Public Class vam_list_tasvieh
    ' Which search last filled the table: 0 all, 1 loan number, 2 customer number, 3 customer name.
    Private last_search As Integer = 0
    '---------------------------------------------------------------------------------------------------------close det
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Any error while saving grid settings is swallowed, so a failure here never stops the
            ' form from closing.
            major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------edit row
    Private Sub f2Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Thanks to AndAlso, the warning box appears only when the status label shows the
            ' debtor status; anything but OK leaves the handler. This check runs before the
            ' empty-grid check below.
            If Vam_stLabel1.Text = "بدهکار" AndAlso MsgBox("کاربر گرامی: وضعیت اقساط این وام بدهکار است" & vbCrLf & "یعنی تعدادی از اقساط این وام پرداخت نشده است" & vbCrLf & "آیا می خواهید ادامه دهید؟", MsgBoxStyle.OkCancel, "اخطار") <> MsgBoxResult.Ok Then
                Exit Sub
            End If
            If DataGridView1.RowCount = 0 Then
                MsgBox("کاربر گرامی : ابتدا باید مشتری را انتخاب نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' Fill clears and reloads the table, which resets the binding position. The current
            ' loan number is kept in Me.Tag so the same loan can be selected again after the reload.
            Me.Tag = NumLabel1.Text
            ' The status dialog receives the loan number through its Tag and is shown modally, so
            ' the reload below waits until it closes.
            vam_status_change.Tag = NumLabel1.Text
            vam_status_change.ShowDialog()
        Catch ex As Exception
            ' Errors are shown but not rethrown, so the reload in the next Try still runs even if
            ' the dialog failed.
            major.msg(ex.ToString)
        End Try
        Try
            ' Calling a TextChanged handler directly reruns that query with the text currently in
            ' its box. It sets last_search to the same value again and refreshes Label7.
            Select Case last_search
                Case 1
                    TextBox1_TextChanged(TextBox1, EventArgs.Empty)
                Case 2
                    TextBox2_TextChanged(TextBox2, EventArgs.Empty)
                Case 3
                    TextBox3_TextChanged(TextBox3, EventArgs.Empty)
                Case Else
                    ' Covers last_search 0, set by the show-all handler, and any other value;
                    ' unlike the search handlers, this path leaves Label7 unchanged.
                    VamtotalrepTableAdapter.Fill(Cyvoro.vamtotalrep)
            End Select
            ' The last search is repeated and the saved loan number is looked up in the reloaded list.
            VamtotalrepBindingSource.Position = VamtotalrepBindingSource.Find("num", CInt(Val(Me.Tag.ToString)))
        Catch ex As Exception
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------return all
    Private Sub f12Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Reset so that a later edit reloads the full list instead of repeating an earlier
            ' search.
            last_search = 0
            VamtotalrepTableAdapter.Fill(Cyvoro.vamtotalrep)
        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try
        Try
            ' Kept in a separate Try so a failed Fill still reports the number of rows the grid
            ' now shows.
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------------hot key
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                f2Button1_Click(sender, e)
            Case Keys.F3
                f3Button4_Click(sender, e)
            Case Keys.F8
                f8Button3_Click(sender, e)
            Case Keys.F12
                f12Button2_Click(sender, e)
            ' Up and Down move focus into the grid, so arrow keys pressed elsewhere on the form
            ' start moving through its rows.
            Case Keys.Down, Keys.Up
                DataGridView1.Focus()
                DataGridView1.Select()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    '----------------------------------------------------------------------------------------------------------load form
    Private Sub vam_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The number formats below are applied after this call. If any named column is
            ' missing, the exception skips the remaining formats and is silently ignored.
            major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.vamtotalrep, True, VamtotalrepBindingSource)
            '--------------------------------------------------------------------------
            DataGridView1.Columns("aqsat_mablaq").DefaultCellStyle.Format = "n0"
            ' "n0" shows digit grouping with no decimals; for example, 1234567.8 is shown as
            ' 1,234,568.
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
            '--------------------------------------------------------------------------
        Catch ex As Exception

        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------------search
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            last_search = 1
            ' Val reads only the leading number: "12a" gives 12, and an empty box gives 0, so
            ' clearing the box queries loan number 0. Digits too large for Integer make CInt
            ' throw, and the error is shown by major.msg.
            VamtotalrepTableAdapter.FillBy_num(Cyvoro.vamtotalrep, CInt(Val(TextBox1.Text)))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------------search
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            last_search = 2
            ' Same conversion as the loan-number search: empty or non-numeric text becomes
            ' customer number 0.
            VamtotalrepTableAdapter.FillBy_customer_num(Cyvoro.vamtotalrep, CInt(Val(TextBox2.Text)))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------------search
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim adad As String = ""
        ' The pattern always ends in "%". Unchecked, typing "ali" sends "ali%", a prefix match;
        ' checked, it sends "%ali%", which matches the text anywhere in the name.
        If CheckBox1.Checked = True Then
            adad = "%"
        Else
            adad = ""
        End If
        Try
            last_search = 3
            VamtotalrepTableAdapter.FillBy_customer_name(Cyvoro.vamtotalrep, adad & TextBox3.Text & "%")
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Try
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------------select all
    Private Sub rb_pre_week_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_pre_week.CheckedChanged
        Try
            ' An empty filter shows every row of the current load. CheckedChanged also fires when
            ' a button is unchecked, so this handler can run during a switch to another option.
            VamtotalrepBindingSource.Filter = ""
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub
    '----------------------------------------------------------------------------------------------------------select not paid
    Private Sub rb_pre_month_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_pre_month.CheckedChanged
        Try
            ' Keeps rows whose vam_status starts with the not-settled text. Only rows already
            ' loaded are filtered; the database is not queried.
            VamtotalrepBindingSource.Filter = "[vam_status] Like 'تسویه نشد%'"
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------------select paid
    Private Sub rb_all_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_all.CheckedChanged
        Try
            ' Keeps rows whose vam_status starts with the settled text, which does not match the
            ' not-settled prefix.
            VamtotalrepBindingSource.Filter = "[vam_status] Like 'تسویه شد%'"
            Label7.Text = DataGridView1.RowCount.ToString
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------print
    Private Sub f8Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Printing is refused when the grid has no rows, before the print dialog or any export is
        ' prepared.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim p As New olampus_ns.print_select
        Dim Mystr As String = "تاریخ گزارش: " & major.current_date_read("olampus")
        Dim Mystr2 As String = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        Dim Mystr3 As String = "نام کاربر: " & major.current_user_read("olampus")
        Dim Mystr4 As String = "گزارش وام ها "
        ' The print dialog receives its settings as one '@'-separated string in its Tag, so the
        ' field order must match what that dialog reads. The permission value and "37" are joined
        ' with no separator between them.
        p.Tag = Me.Cyvoro.vamtotalrep.TableName & _
        "@num<1100@" & _
        My.Settings.mainConnectionString & _
        "@" & Mystr4 & "@p@" & _
        major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & _
        "37@" & Mystr & _
        "@" & Mystr2 & _
        "@" & Mystr3 & _
        "@True@ASC,num"
        ' The table data is written out before the dialog opens, so the dialog has it available
        ' when it is shown.
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.vamtotalrep.TableName)
        ' Stores the print tutorial video path in setting 26, under "olampus", before the dialog
        ' is shown.
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        p.ShowDialog()
    End Sub
    '------------------------------------------------------------------open det
    Private Sub f3Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            If DataGridView1.RowCount = 0 Then
                MsgBox("کاربر گرامی : ابتدا باید مشتری را انتخاب نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' The installment list gets the loan number through its Tag; unlike the edit handler,
            ' nothing is reloaded when it closes.
            vam_aqsat_list.Tag = NumLabel1.Text
            vam_aqsat_list.ShowDialog()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' No Try here, unlike the other handlers, so an exception from the path lookup or the
        ' player is not caught in this method.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1008\p1p_4_20_vam_tasvieh.wmv"))
    End Sub
End Class
