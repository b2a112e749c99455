''' <summary>
''' A loan-installment delay report form. F8 or Button1 fills the gh_aqsat_takhir table for the
''' status chosen in ComboBox1, then computes each row's delay count and last installment text into
''' auto_count_dirkard and last_given_qest. The radio buttons filter the shared binding source on
''' that computed count, and cell painting colours rows by the same values. Printing, single and
''' group SMS all read that same table, so F8 must run first for their data to be current. Grid
''' layout is loaded on Load and saved on closing under the form's Name.
''' </summary>
Public Class gh_aqsat_takhir_rep
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Saves the grid layout under the same Me.Name key that me_Load passes to
            ' grid_sett_loader, so the next opening restores it; any failure is ignored so closing
            ' still proceeds.
            public_objects.major.grid_sett_saver(DataGridView2, Me.Name)
        Catch ex As Exception

        End Try
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F8 and F9 run the fill and print handlers directly, passing the KeyEventArgs through as
        ' their EventArgs; Escape closes the form and triggers the settings save.
        Select Case e.KeyCode
            Case Windows.Forms.Keys.F8
                Call f8Button1_Click(sender, e)
            Case Windows.Forms.Keys.F9
                Call f9Button2_Click(sender, e)

            Case Windows.Forms.Keys.Escape
                Me.Close()
        End Select

    End Sub
    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Column formats are set after the loader call, and the whole block sits in one Try,
            ' so a missing column name skips every format listed after it.
            public_objects.major.grid_sett_loader(DataGridView2, Me.Name, Cyvoro.gh_aqsat_takhir, True, Gh_aqsat_takhirBindingSource)
            ' Format "n0" shows group separators and no decimals, so 1234567.6 shows as 1,234,568
            ' with the current culture's separator.
            DataGridView2.Columns("vam_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("aqsat_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("SumOfqest_amount").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("first_qest_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("karmozd_amount").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("varizi_vam_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("per_qest_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("aqsat_mandeh_sum").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("karmozd_dar_sum").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("karmozd_mandeh").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("aqsat_daryafti_pure").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try
        ' Sits outside the Try, so the default status choice is set even when the grid setup
        ' throws.
        ComboBox1.SelectedIndex = 0

    End Sub

    Private Sub f8Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim aqsat_takhir_days As Integer = 0

        ' Setting rb_all first clears any earlier delay filter through its CheckedChanged handler,
        ' but only if it was not already checked, so the new fill is shown unfiltered.
        rb_all.Checked = True
        public_objects.major.show_hide_progress(1, "در حال آماده سازی اطلاعات")
        ' The first two choices pass LIKE-style prefix patterns ending in % to FillBy_vam_st; the
        ' third fills every row. With no selection (-1) only a message is shown and the table
        ' keeps its previous rows.
        Select Case ComboBox1.SelectedIndex
            Case -1
                MsgBox("کاربر گرامی : وضعیت وام را انتخاب کنید", MsgBoxStyle.Information, "هشدار")
            Case 0
                Gh_aqsat_takhirTableAdapter.FillBy_vam_st(Cyvoro.gh_aqsat_takhir, "بد%")
            Case 1
                Gh_aqsat_takhirTableAdapter.FillBy_vam_st(Cyvoro.gh_aqsat_takhir, "تسو%")
            Case 2
                Gh_aqsat_takhirTableAdapter.Fill(Cyvoro.gh_aqsat_takhir)
        End Select
        public_objects.major.show_hide_progress(2, "در حال آماده سازی اطلاعات")


        public_objects.major.show_hide_progress(1, "در حال محاسبه اقساط معوقه")
        Try
            ' lastqest is declared once outside the loop and reused for every row; whatever it
            ' holds after each calc call is written to that row.
            Dim lastqest As String = ""
            For i As Integer = 0 To Cyvoro.gh_aqsat_takhir.Rows.Count - 1

                ' Moves the binding source to the row being computed, keeping the bound current
                ' row in step with the index i during the loop.
                Gh_aqsat_takhirBindingSource.Position = i
                ' The first argument is always 0 and the row's num value is parsed with Val, so a
                ' blank or non-numeric num becomes 0.
                aqsat_takhir_days = public_objects.aqsat_takhir_days_calc(0, Val(Cyvoro.gh_aqsat_takhir.Rows(i)("num").ToString), lastqest)
                Cyvoro.gh_aqsat_takhir.Rows(i)("auto_count_dirkard") = aqsat_takhir_days
                Cyvoro.gh_aqsat_takhir.Rows(i)("last_given_qest") = lastqest
            Next
            ' Marks the computed columns as unchanged so the table holds no pending edits from
            ' this pass.
            Cyvoro.gh_aqsat_takhir.AcceptChanges()
            ' Back to the first row: under Mono a filter that shrinks the list leaves the position beyond it.
            Gh_aqsat_takhirBindingSource.Position = 0

        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال محاسبه اقساط معوقه")

            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2, "در حال آماده سازی اطلاعات")

        public_objects.major.show_hide_progress(2, "در حال محاسبه اقساط معوقه")


        ' Shows the unfiltered table count, which matches the grid because rb_all was selected at
        ' the start.
        count_lbl.Text = Cyvoro.gh_aqsat_takhir.Rows.Count
      
    End Sub

    Private Sub f9Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If DataGridView2.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If


        Dim print_sel As New olampus_ns.print_select
        Dim data_title As String
        Dim chap_sat_str As String
        Dim cur_user As String
        Dim rep_title As String


        Dim dtst As New cyvoro.gh_aqsat_takhirDataTable
        dtst.Clear()
        dtst.Merge(Cyvoro.gh_aqsat_takhir)
        public_objects.major.dt_datatable_merger(Cyvoro.gh_aqsat_takhir, Gh_aqsat_takhirBindingSource.Sort, Gh_aqsat_takhirBindingSource.Filter)


        data_title = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")

        chap_sat_str = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        cur_user = "نام کاربر: " & public_objects.major.current_user_read("olampus")
        rep_title = "گزارش " & ComboBox1.Text
        ' Fields are joined with @ in a fixed order: table name, the condition num<1100,
        ' connection string, title, the letter p, the permission result directly followed by 37,
        ' date, time, user, True and the sort ASC,num. Adding or moving a field shifts every later
        ' position.
        print_sel.Tag = Cyvoro.gh_aqsat_takhir.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & rep_title & "@p@" & _
                        public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & data_title & "@" & chap_sat_str & "@" & cur_user & _
                        "@True@ASC,num"

        ' Writes the now-reshaped table out as XML before print_select opens.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.gh_aqsat_takhir.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        print_sel.ShowDialog()
        Cyvoro.gh_aqsat_takhir.Merge(dtst)

    End Sub


    Private Sub dd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dd.TextChanged, interv.TextChanged, addcount.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens sms_send_menu from Button3, which offers the single-row and whole-table SMS items
        ' below.
        public_objects.major.button_context_menu(Button3, sms_send_menu)
    End Sub

    Private Sub rb_all_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_all.CheckedChanged
        Try
            Gh_aqsat_takhirBindingSource.Filter = ""
            ' Reads DataGridView2.RowCount after the filter change, so the label follows the
            ' grid's visible row count.
            count_lbl.Text = DataGridView2.RowCount.ToString
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub rb_takhirdar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_takhirdar.CheckedChanged
        Try
            ' Back to the first row first: under Mono a filter that shrinks the list leaves the position beyond it.
            Gh_aqsat_takhirBindingSource.Position = 0
            ' Keeps only rows whose computed delay count is above zero, so it shows nothing useful
            ' until F8 has filled auto_count_dirkard.
            Gh_aqsat_takhirBindingSource.Filter = "[auto_count_dirkard]>0"
            count_lbl.Text = DataGridView2.RowCount.ToString
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

  
    Private Sub ارسالپیامکبهردیفانتخابیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهردیفانتخابیToolStripMenuItem.Click
        Dim rec As New Dictionary(Of String, String)
        Dim customer_num As Integer
        Dim mob As String
        Dim sms As New olampus_ns.unit_sms_sender
        If (DataGridView2.Rows.Count = 0) Then
            MsgBox("کاربر گرامی : مشترکی برای ارسال پیامک وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Try

            ' The customer number is taken from the text of customer_num_lbl rather than from a
            ' table row, then used to look up the info record by num.
            customer_num = public_objects.major.dt_compute_to_double(customer_num_lbl.Text)
            rec = public_objects.major.sql_dic_return_query(Cyvoro.info.TableName, Cyvoro.info.TableName & ".*", "num=" & customer_num.ToString, My.Settings.mainConnectionString, 0)

            mob = public_objects.major.dt_compute_to_string(rec("mobile"))
            If mob <> "" Then
                ' Val keeps only the leading digits and drops leading zeros, so "0123" becomes
                ' "123" before the @ separator and message text.
                sms.Tag = Val(mob).ToString & "@" & "لطفا اقساط خود را پرداخت نمایید" & vbCrLf & public_objects.major.company_name_read("olampus")
            Else
                MsgBox("کاربر گرامی: برای این کاربر  شماره موبایل مشخص نشده است", MsgBoxStyle.Information, "")
            End If
            ' The SMS form is shown in both branches; when no mobile number exists its Tag is left
            ' unset.
            sms.Show()

            sms.BringToFront()

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub ارسالپیامکبهجدولبالاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهجدولبالاToolStripMenuItem.Click
        Dim rec As New Dictionary(Of String, String)
        Dim customer_num As Integer
        Dim sms_sender As New olampus_ns.group_sending_program
        If (DataGridView2.Rows.Count = 0) Then
            MsgBox("کاربر گرامی : مشترکی برای ارسال پیامک وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Try


            ' Loops over every row of the table, not the filtered grid, so rb_takhirdar has no
            ' effect here; CheckBox1 applies its own delay-count test.
            For Each r As DataRow In Cyvoro.gh_aqsat_takhir


                If CheckBox1.Checked Then
                    ' With CheckBox1 checked, rows whose delay count is zero or less jump to label
                    ' 100 and are skipped.
                    If CInt(public_objects.major.dt_compute_to_double(r("auto_count_dirkard"))) <= 0 Then
                        GoTo 100
                    End If
                End If
                customer_num = public_objects.major.dt_compute_to_double(r("customer_account_num"))
                ' Runs one database lookup per row to fetch the customer's name, mobile and group
                ' fields.
                rec = public_objects.major.sql_dic_return_query(Cyvoro.info.TableName, Cyvoro.info.TableName & ".*", "num=" & customer_num.ToString, My.Settings.mainConnectionString, 0)
                ' Adds one list entry per kept row, using the fixed 98 argument, the shared
                ' message text and today's date; all entries are saved together by sms_xml_saver
                ' after the loop.
                public_objects.major.sms_list_adder(r("num"), rec("f_name"), rec("l_name"), rec("num"), 98, rec("mobile"), "اقساط شما به تاخیر افتاده است.لطفا آنها را پرداخت نمایید" & vbCrLf & public_objects.major.company_name_read("olampus"), public_objects.major.current_date_read("olampus"), _
                               "ارسال به متاخرین اقساط در تاریخ : " & public_objects.major.current_date_read("olampus"), rec("group_name"), Val(rec("group_code")), My.Settings.mainConnectionString)
100:
            Next


            public_objects.major.sms_xml_saver()
            sms_sender.Tag = "ارسال به متاخرین اقساط وام در تاریخ : " & public_objects.major.current_date_read("olampus")
            ' Opens the group sender only after every entry has been added and saved, so it sees
            ' the complete list.
            sms_sender.ShowDialog()
            

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
       

    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1012\p2p_6_14_reps_vam_aqsat_takhir.wmv"))
    End Sub

    Private Sub DataGridView2_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView2.CellPainting
        Try
            ' Highlights in maroon any delay-count cell whose value parses above zero; header
            ' cells (RowIndex -1) are excluded.
            If e.ColumnIndex = DataGridView2.Columns("auto_count_dirkard").Index And e.RowIndex > -1 And Val(e.Value) > 0 Then
                e.CellStyle.BackColor = Color.Maroon
                e.CellStyle.ForeColor = Color.White

            End If


            ' The last-installment cell is painted red when its text contains one marker word and
            ' green-yellow when it contains the other; if both appear the later green-yellow check
            ' wins.
            If e.ColumnIndex = DataGridView2.Columns("last_given_qest").Index And e.RowIndex > -1 And e.Value.ToString.Contains("وقت") Then
                e.CellStyle.BackColor = Color.Red
                e.CellStyle.ForeColor = Color.White

            End If
            If e.ColumnIndex = DataGridView2.Columns("last_given_qest").Index And e.RowIndex > -1 And e.Value.ToString.Contains("موعد") Then
                e.CellStyle.BackColor = Color.GreenYellow
                e.CellStyle.ForeColor = Color.Black

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
