''' <summary>
''' Builds and prints a bank activity report for a date range, either for every bank or for the one
''' whose code is picked through the bank_select dialog. Pressing Button1 or F2 validates the dates
''' and calls customer_data_loader, which merges four queried tables into Cyvoro2.gh_bank, numbers
''' the rows and counts them. sum_calc then totals the two amount columns into a balance. Button2 or
''' F8 prints whatever gh_bank holds at that moment, and the grid layout is loaded on open and saved
''' on close.
''' </summary>
Public Class rep_gh_bank_rep

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saving the grid layout and disposing sit in separate Try blocks, so a failed save still
        ' lets the form dispose.
        Try
            major.grid_sett_saver(Me.DataGridView2, Me.Name)
        Catch ex As Exception

        End Try
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key codes 113, 119 and 27 are F2, F8 and Esc, which run the load, print and close
        ' actions.
        Select Case (e.KeyCode)
            Case 113 'f2
                f2Button1_Click(sender, e)
            Case 119 'f8
                f8Button2_Click(sender, e)
            Case 27 'esc
                Me.Close()
        End Select
    End Sub
    Private Sub vam_total_rep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Binds DataGridView2 to gh_bank through BindingSource1, so every later merge into
            ' gh_bank shows in the grid.
            major.grid_sett_loader(Me.DataGridView2, Me.Name, Cyvoro2.gh_bank, True, BindingSource1)
            ' The "n0" format shows amounts with thousands separators and no decimals.
            Me.DataGridView2.Columns("bedehkar").DefaultCellStyle.Format = "n0"
            Me.DataGridView2.Columns("bestankar").DefaultCellStyle.Format = "n0"
            Me.mandeh_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            Me.bed_sum_tb.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
            Me.bes_sum.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
        Catch ex As Exception

        End Try
    End Sub

#Region "report printing"
    Private Sub f8Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Printing stops here when the grid has no rows, so an empty report is never produced.
        If Me.DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim pr As New olampus_ns.print_select
        Dim from_datee As String = "از تاریخ: " & Me.from_date.Text
        Dim to_datee As String = "تا تاریخ: " & Me.to_date.Text
        Dim report_organ As String = "تاریخ گزارش: " & major.current_date_read("olampus")
        Dim report_title As String = "گزارش کارگرد بانک "
        ' The report parameters are joined with "@" into one string in the dialog's Tag: table
        ' name, a fixed "num<1100" filter, connection string, title, "p", the permission value
        ' followed by a fixed suffix, both date captions and the report date.
        pr.Tag = Me.Cyvoro2.gh_bank.TableName & "@" & "num<1100" & "@" & My.Settings.mainConnectionString & "@" & report_title & "@p@" & major.version_permission_enabler(4).ToString & "vch_2012_4" & "@" & from_datee & "@" & to_datee & "@" & report_organ
        ' The gh_bank data is written out through grid_print_data_to_xml before the print dialog
        ' opens.
        major.grid_print_data_to_xml(Me.Cyvoro2, Me.Cyvoro2.gh_bank.TableName)
        major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")
        pr.ShowDialog()
    End Sub
#End Region

#Region "date selection"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.from_date.Text = major.current_date_read(soft_title)
        Me.to_date.Text = major.current_date_read(soft_title)
    End Sub
#End Region

    Private Sub f2Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both dates must pass date_mask_is_full, or the load is refused with a message.
        If major.date_mask_is_full(Me.from_date.Text) = False Or major.date_mask_is_full(Me.to_date.Text) = False Then
            MsgBox("کاربر گرامی : لطفا تاریخ را بصورت صحیح وارد کنید  ", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Val turns non-numeric bank code text into 0. RadioButton1 chooses all banks, and
        ' CheckBox2 selects rows with a zero amount instead of rows with a positive one.
        customer_data_loader(Me.from_date.Text, Me.to_date.Text, Val(Me.bank_code_tb.Text), Me.RadioButton1.Checked, Me.CheckBox2.Checked)
        sum_calc()
        Try
            ' The Try lets the handler finish even when this column is absent from the grid.
            Me.DataGridView2.Columns("sanad_numm_variz").Visible = False
        Catch ex As Exception

        End Try

    End Sub

    Sub customer_data_loader(ByVal d1 As String, ByVal d2 As String, ByVal sandoq_num As Integer, ByVal all_sandoq As Boolean, ByVal show_zero As Boolean)
        major.show_hide_progress(1, "در حال پردازش اطلاعات")
        Cyvoro2.gh_bank.Clear()
        Dim total_filter As String
        Dim main_filter As String
        Try
            ' The date range applies only to the three transaction tables. With one bank chosen,
            ' both filters add a bank number test, e.g. code 5 gives "([sandoq_num]=5)".
            If all_sandoq = True Then
                total_filter = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "')"
            Else
                total_filter = "([datee] BETWEEN  '" & d1 & "'  AND  '" & d2 & "') AND ([sandoq_num]=" & sandoq_num.ToString & ")"
            End If
            If all_sandoq = True Then
                main_filter = ""
                If show_zero = True Then
                    main_filter = "([bedehkar]=0 OR [bestankar]=0)"
                Else
                    main_filter = "([bedehkar]>0 OR [bestankar]>0)"
                End If
            Else
                main_filter = "([sandoq_num]=" & sandoq_num.ToString & ")"
                If show_zero = True Then
                    main_filter = main_filter & " AND ([bedehkar]=0 OR [bestankar]=0)"
                Else
                    main_filter = main_filter & " AND ([bedehkar]>0 OR [bestankar]>0)"
                End If
            End If
            ' Both filters end with the same amount condition. With show_zero, a row passes when
            ' either amount equals 0.
            If show_zero = True Then
                total_filter = total_filter & " AND ([bedehkar]=0 OR [bestankar]=0)"
            Else
                total_filter = total_filter & " AND ([bedehkar]>0 OR [bestankar]>0)"
            End If
            ' The opening-balance table uses main_filter, which has no date condition, so its rows
            ' are included whatever dates are entered.
            Cyvoro2.gh_bank.Merge(major.sql_table_return_query("gh_bank_first_mojoodi", "gh_bank_first_mojoodi.*", main_filter, My.Settings.mainConnectionString))
            Cyvoro2.gh_bank.Merge(major.sql_table_return_query("gh_bank_bardasht_naqdi", "gh_bank_bardasht_naqdi.*", total_filter, My.Settings.mainConnectionString))
            Cyvoro2.gh_bank.Merge(major.sql_table_return_query("gh_bank_variz_naqdi", "gh_bank_variz_naqdi.*", total_filter, My.Settings.mainConnectionString))
            ' The outgoing-cheque table goes through dt_column_changer with the two amount column
            ' names before it is merged.
            Cyvoro2.gh_bank.Merge(major.dt_column_changer(major.sql_table_return_query("gh_cu_out_cheque", "gh_cu_out_cheque.*", total_filter, My.Settings.mainConnectionString), "bedehkar", "bestankar"))
        Catch ex As Exception
            ' Each stage has its own Try: a failure hides the progress, shows the exception, and
            ' the later stages still run.
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try
        Try
            ' dt_datatable_merger receives the sort "datee ASC" before the rows are numbered.
            major.dt_datatable_merger(Me.Cyvoro2.gh_bank, "datee ASC", "")
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try
        Try
            ' radif is numbered from 1 in row order, e.g. three rows get 1, 2, 3.
            For i As Integer = 0 To Cyvoro2.gh_bank.Rows.Count - 1
                Cyvoro2.gh_bank.Rows(i).Item("radif") = i + 1
            Next
            ' AcceptChanges clears the modified state left by writing radif.
            Cyvoro2.gh_bank.AcceptChanges()
        Catch ex As Exception
            major.show_hide_progress(2, "در حال پردازش اطلاعات")
            major.msg(ex.ToString)
        End Try
        Me.row_countt.Text = "تعداد ردیف: " & Cyvoro2.gh_bank.Rows.Count.ToString
        major.show_hide_progress(2, "در حال پردازش اطلاعات")
    End Sub

#Region "check box selection"
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked = True Then
            ' When checked, the range runs from a fixed early date to today and the date inputs
            ' are locked. When unchecked, both dates go back to a fixed value and the inputs
            ' unlock.
            Me.from_date.Text = "1301/01/01"
            Me.to_date.Text = major.current_date_read("olampus")
            Me.from_date.Enabled = False
            Me.to_date.Enabled = False
            Me.Button4.Enabled = False
        Else
            Me.from_date.Text = "1300/00/00"
            Me.to_date.Text = "1300/00/00"
            Me.from_date.Enabled = True
            Me.to_date.Enabled = True
            Me.Button4.Enabled = True
        End If
    End Sub
#End Region
    
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Panel5 is usable only while RadioButton2 is checked.
        Panel5.Enabled = RadioButton2.Checked
    End Sub
    Sub sum_calc()
        Try
            ' The result of Compute is DBNull when the table has no rows, and it is passed through
            ' dt_compute_to_double before use.
            bed_sum_tb.Value = major.dt_compute_to_double(Cyvoro2.gh_bank.Compute("Sum(bedehkar)", ""))
            bes_sum.Value = major.dt_compute_to_double(Cyvoro2.gh_bank.Compute("Sum(bestankar)", ""))
            ' The balance is credits minus debits. With debits of 500 and credits of 800 it is
            ' 300, so the positive label is shown. The three tests cover negative, positive and
            ' zero.
            mandeh_sum.Value = bes_sum.Value - bed_sum_tb.Value
            If mandeh_sum.Value < 0 Then tashkhis_tb.Text = "تشخیص : بد"
            If mandeh_sum.Value > 0 Then tashkhis_tb.Text = "تشخیص : بس"
            If mandeh_sum.Value = 0 Then tashkhis_tb.Text = "تشخیص : برابر"
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            bank_select.ShowDialog()
            If bank_select.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Values are copied only when the dialog returns OK. The code goes through Val, so
                ' it is stored in numeric form.
                Me.bank_code_tb.Text = Val(bank_select.bank_code.Text)
                bank_name.Text = bank_select.bank_name.Text
                Me.account_num.Text = bank_select.acc_num_TextBox.Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Plays the bank activity tutorial video from its path under the application folder.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1004\p5p_4_5_reps_bank_karkard.wmv"))
    End Sub
End Class
