''' <summary>
''' A Windows Forms window that lists, adds, edits, deletes and prints the guarantor rows of the
''' vam_zamen table for the loan number shown on vam_desk.vam_numLabel. Load fills the table for
''' that number. The new, edit, delete, save and cancel buttons, and their F2–F6 shortcuts, each
''' pass the binding source and the table to major helpers and switch the controls with
''' butt_show_hide in "new_edit" or "save_cancel" mode. delete_butt.Tag is shared between these
''' handlers: new and edit clear it, and save skips the field and date checks only when it reads
''' "del". The guarantor type combo decides whether the personal fields are filled from the customer
''' picker and locked (index 0) or typed by hand (index 1).
''' </summary>
Public Class vam_zamen
    ''' <summary>
    ''' Function keys mirror the toolbar. F2–F6 fire a button only while that button is enabled, so
    ''' a shortcut cannot skip the state that butt_show_hide set. Up and Down move focus to the
    ''' grid.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F2
                If Me.new_butt.Enabled = True Then new_butt_Click(sender, e)
            Case Keys.F3
                If edit_butt.Enabled = True Then edit_butt_Click(sender, e)
            Case Keys.F4
                If Me.delete_butt.Enabled = True Then delete_butt_Click(sender, e)
            Case Keys.F5
                If Me.save_butt.Enabled = True Then save_butt_Click(sender, e)
            Case Keys.F6
                If Me.cancel_butt.Enabled = True Then cancel_butt_Click(sender, e)
            Case Keys.F7
                print_button.ShowDropDown()
            Case Keys.F8
                f8ToolStripButton1_Click(sender, e)
            Case Keys.Up
                DataGridView1.Focus()
                DataGridView1.Select()
            Case Keys.Down
                DataGridView1.Focus()
                DataGridView1.Select()
            Case Keys.F9
            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
        End Select
        ' This runs for every key, including keys already handled by a case above, and gets the
        ' entry panel, the focused control and two colours.
        major.foco(e, Panel4, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' max_num returns a nullable value, and GetValueOrDefault turns a null (for example no
        ' rows yet) into 0 before it goes to newbutt with txt_c_sanad and 1001.
        Dim rownum As Integer = Vam_zamenTableAdapter.max_num().GetValueOrDefault()
        major.newbutt(Vam_zamenBindingSource, Cyvoro.vam_zamen, Me.txt_c_sanad, rownum, 1001)
        major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, Panel4, True, "new_edit", DataGridView1, DataGridView1)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        ' Val reads the leading number of the label, so "12abc" gives 12 and non-numeric text
        ' gives 0, which is written as "0".
        Me.txt_id_vam.Text = Val(vam_desk.vam_numLabel.Text).ToString
        ' Clearing the tag makes the next save run the full validation.
        Me.delete_butt.Tag = ""
        major.combobox_reset(Zamen_typeComboBox, 0)
        Me.txt_fname.Focus()

    End Sub

    ''' <summary>
    ''' A failure while saving the grid layout is swallowed so it never stops the window from
    ''' closing.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
        Try
            ' A modal window lets the close go ahead; a modeless one is disposed here.
            If Modal Then e.Cancel = False Else MyBase.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Grid settings are loaded before the fill. Only a fill failure is reported, with the full
    ''' exception text.
    ''' </summary>
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.vam_zamen, True, Vam_zamenBindingSource)
        Catch ex As Exception
        End Try
        Try
            ' The loan number is converted as in new_butt_Click, so a non-numeric label loads the
            ' rows for loan 0.
            Vam_zamenTableAdapter.FillBy_vamnum(Cyvoro.vam_zamen, CInt(Val(vam_desk.vam_numLabel.Text)))
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        check_mablaq_tb.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
        sefteh_mabalaq_tb.ValueChangedBehavior = CType(1, C1.Win.C1Input.ValueChangedBehaviorEnum)
        ver_sub()
    End Sub
    Sub ver_sub()
        versioning_toolstrip_dropdownbutton(print_button)
    End Sub

    Private Sub edit_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_butt.Click
        ' An empty table stops editing before any button or binding state changes.
        If Cyvoro.vam_zamen.Rows.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای اصلاح وجود ندارد")
            Exit Sub
        End If
        ' Edit always unlocks the personal fields in white, whatever the guarantor type.
        pro_change_txt(True, True)
        major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, Panel4, True, "new_edit", DataGridView1, DataGridView1)
        major.editbutt(Vam_zamenBindingSource, Cyvoro.vam_zamen)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        Me.delete_butt.Tag = ""
    End Sub

    Private Sub delete_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_butt.Click
        If Cyvoro.vam_zamen.Rows.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای حذف وجود ندارد")
            Exit Sub
        End If
        ' Nothing changes unless the user confirms with OK; Cancel leaves the row and the buttons
        ' as they were.
        If MsgBox("کاربر گرامی:مطمئن هستید می خواهید ردیف انتخابی را حذف کنید؟", MsgBoxStyle.OkCancel, "هشدار حذف") = MsgBoxResult.Ok Then
            major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, Panel4, True, "new_edit", DataGridView1, DataGridView1)
            major.deletebutt(Vam_zamenBindingSource, Cyvoro.vam_zamen, delete_butt)
            ' The panel is disabled after the butt_show_hide call, so the entry fields stay
            ' unusable while the deletion waits for save or cancel.
            Panel4.Enabled = False
        End If

    End Sub

    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click
        Dim stt As Boolean = False
        ' Validation and the two date checks are skipped only for a pending delete; new rows and
        ' edits must pass them.
        If delete_butt.Tag <> "del" Then
            If major.validator(Panel4, Cyvoro.vam_zamen, Me.Name) = False Then Exit Sub
            ' Each date check is switched on by a per-column setting read from
            ' vam_zamen_alarm.stt, with "false" as the default. A date blocks the save only when
            ' its setting is true and its masked text is not complete.
            stt = major.form_stt_reader("vam_zamen_alarm", "col_sefteh_recive_date", "false", "grid_layout\vam_zamen_alarm.stt")
            If major.date_mask_is_full(date_sefteh.Text) = False And stt = True Then MessageBox.Show("تاریخ دریافت سفته وارده نشده است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
            stt = major.form_stt_reader("vam_zamen_alarm", "col_check_recive_date", "false", "grid_layout\vam_zamen_alarm.stt")
            If major.date_mask_is_full(txt_date_check.Text) = False And stt = True Then MessageBox.Show("تاریخ دریافت چک وارده نشده است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
        End If
        major.show_hide_progress(1)
        Try
            ' The save block runs only while AllowNew is True, and this method sets it back to
            ' False at the end. A second save with no new or edit in between therefore writes
            ' nothing.
            If Me.Vam_zamenBindingSource.AllowNew Then
                ' EndEdit pushes the pending edit from the bound controls into the table, so
                ' GetChanges can see it.
                Me.Vam_zamenBindingSource.EndEdit()
                If Me.Cyvoro.vam_zamen.GetChanges IsNot Nothing Then
                    ' The log is written before Update, while the rows still carry their Added,
                    ' Modified or Deleted state.
                    major.log_writer(Cyvoro.vam_zamen, "num", "شماره سند", "", Me.Text)
                    Me.Vam_zamenTableAdapter.Update(Me.Cyvoro.vam_zamen)
                    ' After a successful Update, AcceptChanges clears the change flags, so the
                    ' same rows are not sent again.
                    Me.Cyvoro.vam_zamen.AcceptChanges()
                    save_dialoge.ShowDialog()
                Else
                    ' With no changes, any leftover state is rolled back and the user is told
                    ' there was nothing to save.
                    Me.Cyvoro.vam_zamen.RejectChanges()
                    MessageBox.Show("تغییراتی داده نشده است که بخواهم ذخیره نمایم", "بروز خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

        Catch ex As Exception
            major.msg(ex.Message)
            ' On a failed save, every unsaved change in the table is discarded, not only the
            ' current row.
            Me.Cyvoro.vam_zamen.RejectChanges()
        End Try

        ' The buttons return to "save_cancel" mode whether the save succeeded, found nothing or
        ' failed.
        major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, Panel4, True, "save_cancel", DataGridView1, DataGridView1)
        Me.Vam_zamenBindingSource.AllowNew = False
        major.show_hide_progress(2)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)

    End Sub

    Private Sub cancel_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_butt.Click
        major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, Panel4, True, "save_cancel", DataGridView1, DataGridView1)
        ' After cancelbutt, the personal fields are unlocked in white again, as after edit.
        major.cancelbutt(Vam_zamenBindingSource, Cyvoro.vam_zamen)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        pro_change_txt(True, True)
    End Sub

    Private Sub f8ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim alarm_form As olampus_ns.validator_main
        alarm_form = New olampus_ns.validator_main
        ' The tag joins the table name and the form name with "@". For a form named vam_zamen it
        ' is "vam_zamen@vam_zamen".
        alarm_form.Tag = "vam_zamen" & "@" & Me.Name
        alarm_form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copies a customer picked in customer_select_zamen into the guarantor fields, then locks
    ''' them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
100:        customer_select_zamen.ShowDialog()
            ' Closing the picker with any result other than OK leaves the fields untouched.
            If customer_select_zamen.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub


            ' The account status text must contain "باز". Otherwise the code jumps back to label
            ' 100 and reopens the picker, so the loop ends only on an open account or on leaving
            ' the picker without OK.
            If customer_select_zamen.St_accountTextBox.Text.Contains("باز") = False Then
                MsgBox("کاربر گرامی: حساب فرد انتخاب  شده باز نیست", 64, "هشدار")
                GoTo 100
            End If
            ' Nine picker fields are copied one to one, including the account number.
            txt_acc_num.Text = customer_select_zamen.NumTextBox.Text
            txt_fname.Text = customer_select_zamen.F_nameTextBox.Text
            txt_lname.Text = customer_select_zamen.L_nameTextBox.Text
            txt_pname.Text = customer_select_zamen.Fa_nameTextBox.Text
            txt_c_melli.Text = customer_select_zamen.Melli_codeTextBox.Text
            txt_sh_sh.Text = customer_select_zamen.P_codeTextBox.Text
            txt_tel_h.Text = customer_select_zamen.TelTextBox.Text
            txt_tel_m.Text = customer_select_zamen.MobileTextBox.Text
            txt_add.Text = customer_select_zamen.AddTextBox.Text

            ' The copied fields become read-only, grey and skipped by Tab, so imported data is not
            ' edited by hand.
            pro_change_txt(False, False)



        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' stt True means editable: it is inverted into ReadOnly, and TabStop gets the original value.
    ''' co chooses white (True) or Gainsboro (False). For example, (False, False) gives ReadOnly
    ''' True, TabStop False and a grey background. Every call in this class passes the same value
    ''' for both arguments.
    ''' </summary>
    Private Sub pro_change_txt(ByVal stt As Boolean, ByVal co As Boolean)
        Dim c As Color
        c = New Color
        stt = Not (stt)
        If co = True Then
            c = Color.White
        Else
            c = Color.Gainsboro
        End If

        Me.txt_acc_num.BackColor = c
        Me.txt_acc_num.ReadOnly = stt
        Me.txt_acc_num.TabStop = Not (stt)

        Me.txt_fname.BackColor = c
        Me.txt_fname.ReadOnly = stt
        Me.txt_fname.TabStop = Not (stt)

        Me.txt_lname.BackColor = c
        Me.txt_lname.ReadOnly = stt
        Me.txt_lname.TabStop = Not (stt)

        Me.txt_pname.BackColor = c
        Me.txt_pname.ReadOnly = stt
        Me.txt_pname.TabStop = Not (stt)

        Me.txt_c_melli.BackColor = c
        Me.txt_c_melli.ReadOnly = stt
        Me.txt_c_melli.TabStop = Not (stt)

        Me.txt_sh_sh.BackColor = c
        Me.txt_sh_sh.ReadOnly = stt
        Me.txt_sh_sh.TabStop = Not (stt)

        Me.txt_tel_h.BackColor = c
        Me.txt_tel_h.ReadOnly = stt
        Me.txt_tel_h.TabStop = Not (stt)

        Me.txt_tel_m.BackColor = c
        Me.txt_tel_m.ReadOnly = stt
        Me.txt_tel_m.TabStop = Not (stt)

        Me.txt_add.BackColor = c
        Me.txt_add.ReadOnly = stt
        Me.txt_add.TabStop = Not (stt)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.date_sefteh.Text = (major.current_date_read(soft_title))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The current date comes from major.current_date_read; if it fails, the check date text is
    ''' left unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Me.txt_date_check.Text = (major.current_date_read(soft_title))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Zamen_typeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zamen_typeComboBox.SelectedIndexChanged
        Try
            ' Only index 0 enables the customer picker and the account number box. Any other
            ' index, including -1 when nothing is selected, disables both.
            Button1.Enabled = Zamen_typeComboBox.SelectedIndex = 0
            txt_acc_num.Enabled = Button1.Enabled
            Select Case Zamen_typeComboBox.SelectedIndex
                Case 0
                    pro_change_txt(False, False)
                Case 1
                    pro_change_txt(True, True)
                    ' A hand-typed guarantor gets account number "0" and editable white fields.
                    Me.txt_acc_num.Text = "0"
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub چاپاطلاعاتواموضامنینToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپاطلاعاتواموضامنینToolStripMenuItem.Click
        Dim text As New Stimulsoft.Report.Components.StiText
        Dim SimpleText1 As New Stimulsoft.Report.Components.StiText
        Dim report As New Stimulsoft.Report.StiReport
        ' With no guarantor rows, nothing is filled or shown.
        If Cyvoro.vam_zamen.Rows.Count = 0 Then
            MsgBox("کاربر گرامی: اطلاعاتی برای چاپ وجود ندارد", 64, "هشدار")
            Exit Sub
        End If
        Try
            ' vamtotalrep is filled for the same loan number, because the report reads both tables
            ' through the registered dataset.
            VamtotalrepTableAdapter.FillBy_num(Cyvoro.vamtotalrep, CInt(Val(vam_desk.vam_numLabel.Text)))
            major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(major.pathh("\data\rep\lang\fa.xml"))
            ' Data is registered before the template loads. The template must hold components
            ' named print_date and company_name of type StiSimpleText, or DirectCast throws and
            ' the full exception is shown.
            report.RegData(DirectCast(Cyvoro, DataSet))
            report.Load(major.pathh("\data\rep\vam_zamen_l.mrt"))
            DirectCast(report.GetComponentByName("print_date"), Stimulsoft.Report.Components.StiSimpleText).Text = "تاریخ چاپ: " & major.current_date_read(soft_title)
            DirectCast(report.GetComponentByName("company_name"), Stimulsoft.Report.Components.StiSimpleText).Text = major.company_name_read("olampus")
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            report.Show(True)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' The progress display is hidden again here, so it also closes when an exception skipped
        ' the earlier call.
        major.show_hide_progress(2, "در حال آماده سازی گزارش...")


    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.date_sefteh.Text = (major.current_date_read(soft_title))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the previous print handler, but with the vam_zamen_p.mrt template.
    ''' </summary>
    Private Sub چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Click
        Dim text As New Stimulsoft.Report.Components.StiText
        Dim SimpleText1 As New Stimulsoft.Report.Components.StiText
        Dim report As New Stimulsoft.Report.StiReport
        If Cyvoro.vam_zamen.Rows.Count = 0 Then
            MsgBox("کاربر گرامی: اطلاعاتی برای چاپ وجود ندارد", 64, "هشدار")
            Exit Sub
        End If

        Try

            VamtotalrepTableAdapter.FillBy_num(Cyvoro.vamtotalrep, CInt(Val(vam_desk.vam_numLabel.Text)))

            major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(major.pathh("\data\rep\lang\fa.xml"))
            report.RegData(DirectCast(Cyvoro, DataSet))
            report.Load(major.pathh("\data\rep\vam_zamen_p.mrt"))
            DirectCast(report.GetComponentByName("print_date"), Stimulsoft.Report.Components.StiSimpleText).Text = "تاریخ چاپ: " & major.current_date_read(soft_title)
            DirectCast(report.GetComponentByName("company_name"), Stimulsoft.Report.Components.StiSimpleText).Text = major.company_name_read("olampus")
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            report.Show(True)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    Private Sub فرمتعهدپرداختاقساطToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فرمتعهدپرداختاقساطToolStripMenuItem.Click
        Dim text As New Stimulsoft.Report.Components.StiText
        Dim SimpleText1 As New Stimulsoft.Report.Components.StiText
        Dim report As New Stimulsoft.Report.StiReport
        ' r stays Nothing when rows already exist, and that skips the cleanup at the end.
        Dim r As System.Data.DataRow = Nothing

        ' With no guarantor rows, a placeholder row is added so the undertaking form still has a
        ' row to print. It is taken out again once printing ends.
        Try
            If Cyvoro.vam_zamen.Rows.Count = 0 Then
                r = Cyvoro.vam_zamen.NewRow
                ' Only columns 0, 1 and 4–7 are set; the others keep the defaults the new row was
                ' given.
                r.Item(0) = "0"
                r.Item(1) = "-"
                r.Item(4) = "-"
                r.Item(5) = "-"
                r.Item(6) = "-"
                r.Item(7) = "-"
                Cyvoro.vam_zamen.Addvam_zamenRow(r)

            End If
            VamtotalrepTableAdapter.FillBy_num(Cyvoro.vamtotalrep, CInt(Val(vam_desk.vam_numLabel.Text)))

            major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(major.pathh("\data\rep\lang\fa.xml"))
            report.RegData(DirectCast(Cyvoro, DataSet))
            report.Load(major.pathh("\data\rep\vam_tahod.mrt"))
            DirectCast(report.GetComponentByName("print_date"), Stimulsoft.Report.Components.StiSimpleText).Text = "تاریخ چاپ: " & major.current_date_read(soft_title)
            DirectCast(report.GetComponentByName("company_name"), Stimulsoft.Report.Components.StiSimpleText).Text = major.company_name_read("olampus")
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            report.Show(True)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' The placeholder is removed only while it is still a pending addition, even after a
        ' failed print. Remove, unlike Delete, leaves no deleted row behind for a later save to
        ' send.
        If r IsNot Nothing AndAlso r.RowState = System.Data.DataRowState.Added Then Cyvoro.vam_zamen.Rows.Remove(r)
        major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Opens help_cmenu from Button4; its items play the tutorial videos below.
        major.button_context_menu(Button4, help_cmenu)
    End Sub

    Private Sub روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem.Click
        ' The video path is built by major.pathh from a path that starts at the data folder.
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1006\p12p_4_12_vam_zamen_save.wmv"))
    End Sub

    Private Sub روشچاپاطلاعاتضامنهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشچاپاطلاعاتضامنهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1006\p13p_4_13_vam_zamen_print.wmv"))
    End Sub
End Class
