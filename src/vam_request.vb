''' <summary>
''' Loan requests of the members: enter, edit and delete them. A new request waits ("در انتظار") until the
''' loan desk grants it a loan (vam_desk, "پرداخت شد") or its status is changed (vam_request_st_change).
''' </summary>
Public Class vam_request

    ''' <summary>
    ''' The number of the request picked for deletion; save runs after the row has left the binding source.
    ''' </summary>
    Private del_number As Integer

    ''' <summary>
    ''' The table's maximum number, converted with dt_compute_to_double, goes to newbutt with
    ''' NumTextBox and 1001, the same call the vam dialog makes for loans.
    ''' </summary>
    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_3_1_3.Click
        Dim max As Integer = public_objects.major.dt_compute_to_double(public_objects.major.max_num_calc(Cyvoro.vam_request.TableName, "", My.Settings.mainConnectionString, 0))
        public_objects.major.newbutt(Vam_requestBindingSource, Cyvoro.vam_request, NumTextBox, max, 1001)

        public_objects.major.butt_show_hide(m_3_1_3, True, m_3_1_2, True, m_3_1_1, True, save_button, True, cancel_button, True, Panel3, True, "new_edit", DataGridView1, DataGridView1)

        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        ' bound_text_set is given the request date field with today's date read with soft_title,
        ' and the status field with the waiting value.
        public_objects.major.bound_text_set(request_date_tb, public_objects.major.current_date_read(soft_title))
        public_objects.major.bound_text_set(paid_status_tb, "در انتظار")

        ' Focus goes to the account number so that its Validated handler runs the member lookup
        ' when the user leaves the field.
        account_num_tb.Focus()
    End Sub

    Private Sub edit_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_3_1_2.Click
        ' With an empty table there is no row to edit, so the buttons stay as they are.
        If Cyvoro.vam_request.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        public_objects.major.butt_show_hide(m_3_1_3, True, m_3_1_2, True, m_3_1_1, True, save_button, True, cancel_button, True, Panel3, True, "new_edit", DataGridView1, DataGridView1)
        public_objects.major.editbutt(Vam_requestBindingSource, Cyvoro.vam_request)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)

        account_num_tb.Focus()
    End Sub

    Private Sub cancel_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        public_objects.major.butt_show_hide(m_3_1_3, True, m_3_1_2, True, m_3_1_1, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel", DataGridView1, DataGridView1)
        public_objects.major.cancelbutt(Vam_requestBindingSource, Cyvoro.vam_request)
        ' Clearing the Tag ends a pending deletion, so the next save checks the fields instead of
        ' counting loans.
        m_3_1_1.Tag = ""
    End Sub

    ''' <summary>
    ''' The member of the account number typed: name and balance from customer_list. An unknown number
    ''' leaves the name empty, and save refuses it.
    ''' </summary>
    Private Sub account_num_tb_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles account_num_tb.Validated
        ' The lookup runs only while the binding source allows new rows; in browse mode it does
        ' nothing, so the rows keep their stored name and balance.
        If Not Vam_requestBindingSource.AllowNew Then Exit Sub
        Try
            ' The condition takes the numeric prefix of the text: "125" and "125x" both give
            ' num=125, and empty text gives num=0.
            Dim rec As Dictionary(Of String, String) = public_objects.major.sql_dic_return_query("customer_list", "customer_list.*", "num=" & Val(account_num_tb.Text).ToString, My.Settings.mainConnectionString, "")
            ' An empty num in the returned record counts as no member; the name is cleared so
            ' save's empty-name check refuses the request.
            If rec("num") = "" Then
                public_objects.major.bound_text_set(name_tb, "")
                MsgBox("کاربر گرامی: حسابی با این شماره وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' First and last name are joined by a space and trimmed, so an empty first name leaves
            ' just the last name with no leading space.
            public_objects.major.bound_text_set(name_tb, (rec("f_name") & " " & rec("l_name")).Trim)
            mandeh_tb.Value = Val(rec("balance"))
            ' mandeh takes the balance on every lookup; avg_mablaq takes it only while it is 0, so
            ' an average the user typed is kept.
            If public_objects.major.dt_compute_to_double(avg_mablaq_tb.Value) = 0 Then avg_mablaq_tb.Value = Val(rec("balance"))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        ' VB compares left to right, as (Tag = "del") = False, which is true when no deletion is
        ' pending.
        If m_3_1_1.Tag = "del" = False Then
            ' Runs the lookup again so the name matches the account number even if the field was
            ' never left; outside new and edit it returns at once.
            account_num_tb_Validated(sender, e)
            If name_tb.Text = "" Then MessageBox.Show("کاربر گرامی:شماره حساب متقاضی صحیح نیست") : Exit Sub
            If public_objects.major.dt_compute_to_double(cash_tb.Value) <= 0 Then MessageBox.Show("کاربر گرامی:مبلغ درخواستی وارد نشده است") : Exit Sub
            If Not public_objects.major.date_mask_is_full(request_date_tb.Text) Then MessageBox.Show("کاربر گرامی:تاریخ تقاضا صحیح نیست") : Exit Sub
        Else
            ' A request that a loan was paid on stays, as long as its loan does.
            Dim c1 As Integer = public_objects.major.sql_agre_query("vam", "COUNT(num)", "[request_number]=" & del_number.ToString, My.Settings.mainConnectionString, 0)
            ' c1 counts the vam rows whose request_number equals the saved del_number; any such
            ' loan stops the deletion before anything is written.
            If c1 > 0 Then MsgBox("کاربر گرامی: برای این تقاضا وام پرداخت شده است" & vbCrLf & "به همین خاطر نمی توانید آنرا حذف نمایید", MsgBoxStyle.Information, "") : Exit Sub
        End If

        public_objects.major.show_hide_progress(1)

        Try
            ' Only a binding source in AllowNew state writes; the end of this method turns it off
            ' again.
            If Vam_requestBindingSource.AllowNew Then
                Vam_requestBindingSource.EndEdit()

                ' With no added, changed or deleted row, pending edits are rejected and the user
                ' is told nothing changed.
                If Cyvoro.vam_request.GetChanges IsNot Nothing Then
                    ' Logged before Update and AcceptChanges, while the changed rows are still
                    ' marked, under the num key.
                    public_objects.major.log_writer(Cyvoro.vam_request, "num", "شماره تقاضا", "", Me.Text)
                    Vam_requestTableAdapter.Update(Cyvoro.vam_request)
                    Cyvoro.vam_request.AcceptChanges()

                    save_dialoge.ShowDialog()
                Else
                    Cyvoro.vam_request.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
            ' After a failed write the table's pending changes are rejected, back to the values
            ' last accepted.
            Cyvoro.vam_request.RejectChanges()
        End Try

        ' Runs after a write, an unchanged save or a caught error; the early Exit Sub checks above
        ' leave the form in its edit state.
        public_objects.major.butt_show_hide(m_3_1_3, True, m_3_1_2, True, m_3_1_1, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel", DataGridView1, DataGridView1)
        Vam_requestBindingSource.AllowNew = False
        m_3_1_1.Tag = ""
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub delete_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_3_1_1.Click
        If Cyvoro.vam_request.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            ' Taken from the bound number field before deletebutt runs, while it still shows the
            ' chosen row; Val gives 0 for empty text.
            del_number = Val(NumTextBox.Text)

            public_objects.major.butt_show_hide(m_3_1_3, True, m_3_1_2, True, m_3_1_1, True, save_button, True, cancel_button, True, Panel3, True, "new_edit", DataGridView1, DataGridView1)
            ' The delete button goes to deletebutt; save reads a Tag of "del" as the pending
            ' deletion.
            public_objects.major.deletebutt(Vam_requestBindingSource, Cyvoro.vam_request, m_3_1_1)

            ' The fields of the removed row stay locked until save or cancel.
            Panel3.Enabled = False
        End If
    End Sub

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Grid layout is saved under the form's name, the key me_Load reads; a failure is
            ' ignored so closing goes on.
            public_objects.major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try

        Try
            ' The form is disposed from its own closing handler; an exception there is swallowed.
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The layout is loaded and bound before the three money columns get n0 formatting; a
            ' missing column shows its error, but loading goes on.
            public_objects.major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.vam_request, True, Vam_requestBindingSource)
            DataGridView1.Columns("cash").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("avg_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("mandeh").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

        Try
            ' The buttons go to save_cancel mode and cancelbutt runs before the table is filled; a
            ' failure shows the error and rejects pending changes.
            public_objects.major.butt_show_hide(m_3_1_3, True, m_3_1_2, True, m_3_1_1, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel", DataGridView1, DataGridView1)
            public_objects.major.cancelbutt(Vam_requestBindingSource, Cyvoro.vam_request)
            Vam_requestTableAdapter.Fill(Cyvoro.vam_request)
            ' Save treats a Tag of "del" as a deletion.
            m_3_1_1.Tag = ""
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
            Cyvoro.vam_request.RejectChanges()
        End Try

        ' Same argument order as in sandoq_info: delete, edit, new.
        public_objects.menu_status1(m_3_1_1, m_3_1_2, m_3_1_3)
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' F2 to F6 act only while their button is enabled; F7 and F9 always call their
                ' handlers, which check for an empty grid and for unsaved edits themselves.
                If m_3_1_3.Enabled Then new_butt_Click(sender, e)
            Case Keys.F3
                If m_3_1_2.Enabled Then edit_butt_Click(sender, e)
            Case Keys.F4
                If m_3_1_1.Enabled Then delete_butt_Click(sender, e)
            Case Keys.F5
                If save_button.Enabled Then save_butt_Click(sender, e)
            Case Keys.F6
                If cancel_button.Enabled Then cancel_butt_Click(sender, e)
            Case Keys.F7
                print_button_Click(sender, e)
            Case Keys.F9
                search_button_Click(sender, e)
            ' Arrow keys move focus to the grid only while nothing is being edited, so during new
            ' or edit they stay in the fields.
            Case Keys.Up, Keys.Down
                If Not save_button.Enabled Then
                    DataGridView1.Select()
                    DataGridView1.Focus()
                End If
            Case Keys.Escape
                Me.Close()
        End Select

        public_objects.major.foco(e, Panel3, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
        ' With no grid rows there is nothing to print, and the print dialog is never opened.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim w As New olampus_ns.print_select

        Dim info1 As String = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
        Dim info2 As String = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        Dim info3 As String = "نام کاربر: " & public_objects.major.current_user_read("olampus")

        ' The print dialog gets its job from an @-separated Tag: table name, the filter num<1100,
        ' the connection string, the report title, p, the permission value followed by 37, the
        ' date, time and user lines, True, and the sort ASC,num.
        w.Tag = Cyvoro.vam_request.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ لیست تقاضا های وام @p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & info1 & "@" & info2 & "@" & info3 & "@True" & "@ASC,num"

        ' The table's data is written out before the print dialog opens, and setting 26 receives
        ' the grid-printing tutorial path.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.vam_request.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        w.ShowDialog()
    End Sub

    ''' <summary>
    ''' The search dialog refills this form's vam_request with the requests that match (Tag "vr").
    ''' </summary>
    Private Sub search_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_button.Click
        ' Search waits until pending edits are saved or cancelled, because it refills vam_request.
        If save_button.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        customer_search_sub.Tag = "vr"
        customer_search_sub.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Plays this form's tutorial video from the path pathh builds.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1006\p5p_4_5_vam_request.wmv"))
    End Sub

End Class
