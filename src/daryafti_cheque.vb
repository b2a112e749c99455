''' <summary>
''' Records cheques received from one customer, whose account number is read from
''' variz_bardasht_desk, and lets the user add, edit, delete, save and print them. Load fills the
''' bound new_check table with the "variz" rows for that account, and new, edit and delete put the
''' form into editing mode through the major helpers. Save validates the fields, writes the pending
''' changes through New_checkTableAdapter and returns the buttons to browse mode. The Tag of
''' m_2_1_2_1 is shared state: load clears it, deletebutt receives that item, and save skips field
''' validation when the Tag reads "del". The print menu builds a voucher, a receipt or a date-range
''' list from the current field values.
''' </summary>
Public Class daryafti_cheque
    ''' <summary>
    ''' A function key runs the same handler as its button only while that button is enabled, so
    ''' shortcuts follow the current mode; F7 opens the print drop-down only while m_2_1_2_3 is
    ''' enabled. major.foco runs for every key after the Select, with the white and light-yellow
    ''' colours.
    ''' </summary>
    Private Sub sel_fa_cheque_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If m_2_1_2_3.Enabled = True Then
                    Call new_button_Click(sender, e)
                End If
            Case Keys.F3
                If m_2_1_2_2.Enabled = True Then
                    Call edit_button_Click(sender, e)
                End If
            Case Keys.F4
                If m_2_1_2_1.Enabled = True Then
                    Call delete_button_Click(sender, e)
                End If
            Case Keys.F5
                If save_button.Enabled = True Then
                    Call save_button_Click(sender, e)
                End If
            Case Keys.F6
                If cancel_button.Enabled = True Then
                    Call cancel_button_Click(sender, e)
                End If
            Case Keys.F7
                If m_2_1_2_3.Enabled = True Then
                    print_button.ShowDropDown()
                End If
            Case Keys.Up
                DataGridView3.Select()
                DataGridView3.Focus()
            Case Keys.Down
                DataGridView3.Select()
                DataGridView3.Focus()
            Case Keys.Escape
                Me.Close()
        End Select
        major.foco(e, main_Panel, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    ''' <summary>
    ''' Grid layout is saved under the form's Name, the same key load uses. Errors are swallowed so
    ''' a failed save never blocks closing. A modeless form disposes itself, and a modal one leaves
    ''' disposal to its caller.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView3, Me.Name)
        Catch ex As Exception
        End Try
        Try
            If Modal Then e.Cancel = False Else Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The "n0" format shows the amount grouped with no decimals, so 1234567.8 appears as
            ' 1,234,568.
            major.grid_sett_loader(DataGridView3, Me.Name, Cyvoro.new_check, True, New_checkBindingSource)
            DataGridView3.Columns.Item("mablaq").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try
        Try
            ' Val turns non-numeric account text into 0 before CInt. A failed fill only shows the
            ' error, and the form still opens.
            Me.New_checkTableAdapter.FillBy_factor_code(Me.Cyvoro.new_check, "variz", CInt(Val(variz_bardasht_desk.account_num_tb.Text)))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' Clearing the Tag makes the next save run full field validation.
        m_2_1_2_1.Tag = ""
        ' FireOnAnyChange updates Value while typing, so save reads the amount even if focus never
        ' leaves the box.
        feetextbox.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        Call menu_status1(m_2_1_2_1, m_2_1_2_2, m_2_1_2_3)
        ver_sub()
    End Sub
    Sub ver_sub()
        versioning_toolstrip_dropdownbutton(print_button)
    End Sub

    ''' <summary>
    ''' GetValueOrDefault gives 0 when max_num has no value, for example on an empty table. Fields
    ''' are then prefilled from the desk form, and an account text of "0012" becomes "12" through
    ''' Val.
    ''' </summary>
    Private Sub new_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_1_2_3.Click
        Dim max_item As Integer = Me.New_checkTableAdapter.max_num.GetValueOrDefault()
        major.newbutt(New_checkBindingSource, Me.Cyvoro.new_check, TextBox5, max_item, 1001)
        major.butt_show_hide(m_2_1_2_3, True, m_2_1_2_2, True, m_2_1_2_1, True, save_button, True, cancel_button, True, main_Panel, True, "new_edit", DataGridView3, DataGridView3)
        major.user_info(Label28, System_dateLabel1, System_timeLabel1, soft_title)
        date_textbox.Text = major.current_date_read(soft_title)
        factor_type.Text = "variz"
        factor_code.Text = Val(variz_bardasht_desk.account_num_tb.Text)
        StatusTextBox.Text = "ثبت موقت"
        code_TextBox13.Text = Val(variz_bardasht_desk.account_num_tb.Text)
        name_TextBox3.Text = variz_bardasht_desk.customer_lname_tb.Text + " - " + variz_bardasht_desk.customer_fnameTextBox10.Text

        ' Sets up the document number in Label3 for a new entry; save calls the same routine with
        ' "save".
        sanad_creator(Label3, "new", "دریافت چک از مشتری", "")
        Try
            major.sandoq_info(sandoq_name, sandoq_code, current_sandoq)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        date_textbox.Focus()
    End Sub

    ''' <summary>
    ''' The empty-table check sits in a Try with an empty Catch, so a failure there still lets
    ''' editing start.
    ''' </summary>
    Private Sub edit_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_1_2_2.Click
        Try
            If Me.Cyvoro.new_check.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        major.butt_show_hide(m_2_1_2_3, True, m_2_1_2_2, True, m_2_1_2_1, True, save_button, True, cancel_button, True, main_Panel, True, "new_edit", DataGridView3, DataGridView3)
        major.editbutt(New_checkBindingSource, Me.Cyvoro.new_check)
        major.user_info(Label28, System_dateLabel1, System_timeLabel1, soft_title)
    End Sub

    ''' <summary>
    ''' Nothing is removed unless the user answers Yes. deletebutt receives m_2_1_2_1, whose Tag
    ''' save checks for "del", and the panel is then disabled so the pending row cannot be changed
    ''' before saving.
    ''' </summary>
    Private Sub delete_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_2_1_2_1.Click
        If Me.Cyvoro.new_check.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim k As Integer
        k = MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی")
        If k = vbYes Then
            major.butt_show_hide(m_2_1_2_3, True, m_2_1_2_2, True, m_2_1_2_1, True, save_button, True, cancel_button, True, main_Panel, True, "new_edit", DataGridView3, DataGridView3)
            major.deletebutt(New_checkBindingSource, Me.Cyvoro.new_check, m_2_1_2_1)
            main_Panel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' In delete mode the field checks are skipped. Otherwise each check returns before the
    ''' progress indicator opens, and the first failing check stops the save.
    ''' </summary>
    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        If m_2_1_2_1.Tag <> "del" Then
            If major.date_tester(date_textbox.Text, "دریافت") = False Then
                Exit Sub
            End If
            If major.date_tester(saresid_textBox.Text, "سر رسید") = False Then
                Exit Sub
            End If
            ' A zero amount is rejected, whether it was left blank or entered as 0.
            If major.dt_compute_to_double(feetextbox.Value) = 0 Then
                MsgBox("کاربر گرامی : مبلغ چک مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            If bank_nameTextBox1.Text = "" Then
                MsgBox("کاربر گرامی : نام بانک مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            If acc_numTextBox4.Text = "" Then
                MsgBox("کاربر گرامی : شماره حساب مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            If paper_numTextBox3.Text = "" Then
                MsgBox("کاربر گرامی : شماره برگه چک مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        End If

        major.show_hide_progress(1)

        Try
            ' Changes are written only while AllowNew is True. EndEdit pushes the binding's
            ' current edit into the table so that GetChanges can see it.
            If New_checkBindingSource.AllowNew = True Then
                Me.New_checkBindingSource.EndEdit()
                If Me.Cyvoro.new_check.GetChanges() IsNot Nothing Then
                    ' The log is written before Update and AcceptChanges, while the rows still
                    ' carry their added, modified or deleted states.
                    major.log_writer(Me.Cyvoro.new_check, "num", "شماره سند", "", Me.Text)
                    Me.New_checkTableAdapter.Update(Me.Cyvoro.new_check)
                    Me.Cyvoro.new_check.AcceptChanges()
                    sanad_creator(Label3, "save", "دریافت چک از مشتری", "")
                    save_dialoge.ShowDialog()
                Else
                    ' With nothing changed, RejectChanges discards any leftover edit before the
                    ' message appears.
                    Me.Cyvoro.new_check.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
100:    major.butt_show_hide(m_2_1_2_3, True, m_2_1_2_2, True, m_2_1_2_1, True, save_button, True, cancel_button, True, main_Panel, True, "save_cancel", DataGridView3, DataGridView3)
        ' These steps also run after a caught exception, so the buttons return to browse mode,
        ' AllowNew is reset and the progress indicator closes.
        New_checkBindingSource.AllowNew = False
        major.user_info(Label28, System_dateLabel1, System_timeLabel1, soft_title)
        major.show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' Returns the buttons to browse mode and has cancelbutt undo the pending edit on the bound
    ''' table.
    ''' </summary>
    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        major.butt_show_hide(m_2_1_2_3, True, m_2_1_2_2, True, m_2_1_2_1, True, save_button, True, cancel_button, True, main_Panel, True, "save_cancel", DataGridView3, DataGridView3)
        major.cancelbutt(Me.New_checkBindingSource, Me.Cyvoro.new_check)
        major.user_info(Label28, System_dateLabel1, System_timeLabel1, soft_title)
    End Sub

    ''' <summary>
    ''' Fills the due date with the current date from major.current_date_read.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        saresid_textBox.Text = major.current_date_read(soft_title)
    End Sub


    ''' <summary>
    ''' The customer account text is "100" joined to the code text, so code 12 gives "10012". The
    ''' document number comes from Label3 through Val and CInt, and the amount is passed twice from
    ''' the same field.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            If Me.Cyvoro.new_check.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        Dim str_port, str_title As String
        str_port = "دریافت  چک از " + Me.name_TextBox3.Text + " -بانک: " + Me.bank_nameTextBox1.Text + " - نام شعبه: " + Me.TextBox2.Text + " -شماره برگه: " + Me.paper_numTextBox3.Text + " - سررسید: " + Me.saresid_textBox.Text
        str_title = "واگذاری چک"
        sanad_acc(CInt(Val(Label3.Text)), date_textbox.Text, TextBox7.Text, "107 - اسناد دریافتنی ", "100" + code_TextBox13.Text + " - مشتریان - " + name_TextBox3.Text, str_port, str_title, major.dt_compute_to_double(feetextbox.Value), major.dt_compute_to_double(feetextbox.Value), True, False)
    End Sub

    ''' <summary>
    ''' Builds the same description as the voucher plus the purpose text, then passes it to
    ''' resid_rep with the amount.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            If Me.Cyvoro.new_check.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        Dim str_port As String
        str_port = "دریافت  چک از " + Me.name_TextBox3.Text + " -بانک: " + Me.bank_nameTextBox1.Text + " - نام شعبه: " + Me.TextBox2.Text + " -شماره برگه: " + Me.paper_numTextBox3.Text + " - سررسید: " + Me.saresid_textBox.Text + " - بابت: " + Me.TextBox7.Text
        resid_rep(CInt(Val(Label3.Text)), date_textbox.Text, "دریافت چک از مشتری", str_port, Val(feetextbox.Value))
    End Sub

    ''' <summary>
    ''' The list uses a fresh adapter and dataset, so the form's bound table and its pending edits
    ''' stay untouched.
    ''' </summary>
    Private Sub لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem.Click
        Try
            If Me.Cyvoro.new_check.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        Dim date1, date2, user_per As String
        Dim date1_Label, date2_Label As New Label
        Dim new_checkTableAdapteri As New zaltatra.cyvoroTableAdapters.new_checkTableAdapter
        Dim Hadii As New cyvoro
        ' The dialog's date controls are looked up before ShowDialog, and their Text is read only
        ' after OK.
        date1_Label = dc.Controls("date_from")
        date2_Label = dc.Controls("date_to")
        dc.ShowDialog()
        If dc.DialogResult = Windows.Forms.DialogResult.OK Then
            date1 = date1_Label.Text
            date2 = date2_Label.Text
            major.show_hide_progress(1)
            Try
                new_checkTableAdapteri.FillBy_fcode_datee(Hadii.new_check, "variz", CInt(Val(variz_bardasht_desk.account_num_tb.Text)), date1, date2)
                ' The progress indicator closes before the message so it does not stay up over it.
                If Hadii.new_check.Rows.Count = 0 Then
                    major.show_hide_progress(2)
                    MsgBox("کاربر گرامی : برای این مشتری چک دریافتی ثبت نشده است", MsgBoxStyle.Information, "")
                    Exit Sub
                End If

                Dim new_frm As New olampus_ns.print_select

                date1 = "از تاریخ: " + date1
                date2 = "تا تاریخ: " + date2
                user_per = "نام کاربر: " + major.current_user_read("olampus")
                ' The Tag holds the table name, sort key, connection string, title, permission
                ' flag, date range, user and sort order, joined by "@" for print_select to read.
                CType(new_frm, Control).Tag = Hadii.new_check.TableName + "@" + "num" + "<" + "1100" + "@" + My.Settings.mainConnectionString + "@" + "لیست چک های دریافتی از مشتری @" + "p" + "@" + major.version_permission_enabler(ver_line_reader(37)).ToString + "37@" + date1 + "@" + date2 + "@" + user_per + "@" + "True@" + "ASC,num"

                ' Writes the rows to XML for the print form and stores the tutorial path in
                ' setting slot 26 before the print dialog opens.
                major.grid_print_data_to_xml(Hadii, Hadii.new_check.TableName)
                major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
                major.show_hide_progress(2)
                new_frm.ShowDialog()
            Catch ex As Exception
                major.show_hide_progress(2)
                major.msg(ex.ToString)
            End Try
            major.show_hide_progress(2)
        End If

    End Sub

    ''' <summary>
    ''' Plays the tutorial video whose path major.pathh builds.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1005\p3p_3_3_vb_take_cheque.wmv"))
    End Sub
End Class
