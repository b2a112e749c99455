' A WinForms screen for creating, editing and deleting customer accounts within the group picked
' on customer_group_list, backed by the Cyvoro.info table and InfoTableAdapter. New, edit and
' delete only stage a change in the bound table and set a mode flag in a menu item's Tag (m_1_1_3
' "new", m_1_1_2 the original number, m_1_1_1 "del"), and save_butt_Click reads those flags to
' choose its checks before writing the table. While save_butt is enabled a change is pending, so
' print, attach, SMS, search and passbook actions refuse to run. Function keys F2 to F12 call the
' same handlers as the toolbar buttons.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports oranus_att.attachment_stp
Imports oranus_att.directory_struct
Imports oranus_att.att_part_permission
Imports oranus_att.attachment_new
Imports oranus_att.public_objects
Imports olampus_ns
Public Class customer_register

#Region "new_butt_click"

    ''' <summary>
    ''' Starts a new customer record once the program-wide customer limit allows it. An error in the
    ''' limit check is only shown and does not stop the new record.
    ''' </summary>
    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_1_1_3.Click
        Dim next_counter As Integer
        Try
            ' The customer count is the sum of CountOfnum over customer_group_list's group_count
            ' table. With a sum of 500 and a max_price(line_calc()) of 500, the message is shown
            ' and no record is added.
            next_counter = major.dt_compute_to_double(customer_group_list.Cyvoro.group_count.Compute("sum(CountOfnum)", ""))
            If next_counter >= max_price(line_calc()) Then
                MessageBox.Show("کاربر گرامی: حداکثر تعداد مشتری قابل تعریف در سطح برنامه شما  : " & vbNewLine _
                                & major.format_number(max_price(line_calc()).ToString) & " نفر می باشد", "", MessageBoxButtons.OK, _
                            MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
                Exit Sub
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' GetValueOrDefault turns a Nothing from max_num on an empty table into 0 before it goes
        ' to major.newbutt.
        next_counter = InfoTableAdapter.max_num().GetValueOrDefault
        major.newbutt(InfoBindingSource, Cyvoro.info, NumLabel1, next_counter, 1)


        ' The "new_edit" mode string tells butt_show_hide to switch the toolbar and GroupBox1 into
        ' editing state. The save and cancel handlers pass "save_cancel" to switch back.
        major.butt_show_hide(m_1_1_3, True, m_1_1_2, True, m_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", BindingNavigator2, DataGridView1)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        MaskedTextBox1.Text = major.current_date_read(soft_title).ToString
        ' Clears any "del" flag left from an earlier delete, so that save_butt_Click checks this
        ' record as an insert.
        m_1_1_1.Tag = ""
        ComboBox1.Text = "مرد"
        group_moeen_name.Text = "قرض الحسنه"
        moeen_code.Text = 1

        ' Group name and code are taken from the selected group on customer_group_list. moeen_code
        ' also forms the validator key Me.Name & "_" & moeen_code.Text used by save, load and the
        ' key handler.
        group_moeen_name.Text = customer_group_list.Name_groupTextBox.Text
        moeen_code.Text = customer_group_list.NumTextBox.Text
        ' Setting st_acc.Text raises st_acc_TextChanged, which recolours the status box through
        ' acc_status_color.
        st_acc.Text = "حساب باز"
        Button4.Enabled = True

        MaskedTextBox1.Focus()
        Try
            ' Loads the placeholder images for the two picture boxes. A missing file is ignored,
            ' so the form still opens without them.
            PictureBox1.Load(major.pathh("\data\pics\signature\no.bmp"))
            PictureBox2.Load(major.pathh("\data\pics\personal\no.bmp"))

        Catch ex As Exception

        End Try


        ' Read by save_butt_Click, where it adds a duplicate-number check for new records.
        m_1_1_3.Tag = "new"
        Try
            ' The number box stays enabled but read-only. Button4 is what makes it editable.
            NumLabel1.Enabled = True
            NumLabel1.BackColor = Color.LightSteelBlue
            NumLabel1.ReadOnly = True
        Catch ex As Exception

        End Try
        ' Reapplies the version-based enable state of buttons, because the mode switch above may
        ' have changed them.
        ver_sub()
    End Sub

#End Region

#Region "edit_butt_Click"

    ''' <summary>
    ''' Puts the current record into edit mode. It refuses when the table has no rows.
    ''' </summary>
    Private Sub edit_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_1_1_2.Click
        If Cyvoro.info.Rows.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای اصلاح وجود ندارد")
            Exit Sub
        End If
        major.butt_show_hide(m_1_1_3, True, m_1_1_2, True, m_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", BindingNavigator2, DataGridView1)
        major.editbutt(InfoBindingSource, Cyvoro.info)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        m_1_1_1.Tag = ""
        Try
            ' The account number is locked during an edit. Button4 can unlock it after the balance
            ' check passes.
            NumLabel1.Enabled = False
            NumLabel1.BackColor = Color.LightSteelBlue
            NumLabel1.ReadOnly = True
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        ' Stores the number as it was before the edit. Save compares it with NumLabel1 and looks
        ' for a duplicate only when the number was changed.
        m_1_1_2.Tag = NumLabel1.Text
        ver_sub()
    End Sub

#End Region

#Region "cancel_butt_Click"

    ''' <summary>
    ''' Drops the pending change through major.cancelbutt and returns the toolbar to browse state.
    ''' </summary>
    Private Sub cancel_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_butt.Click
        major.butt_show_hide(m_1_1_3, True, m_1_1_2, True, m_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", BindingNavigator2, DataGridView1)

        major.cancelbutt(InfoBindingSource, Cyvoro.info)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)

        ' Clearing both mode tags stops a later save from applying new or edit checks that no
        ' longer hold. m_1_1_1.Tag is left as it is here and is cleared by the new and edit
        ' handlers.
        m_1_1_2.Tag = ""
        m_1_1_3.Tag = ""

    End Sub
#End Region

#Region "save_butt_Click"

    ''' <summary>
    ''' Validates and writes the pending change in Cyvoro.info. Whether the save succeeds or not,
    ''' the UI then returns to browse state and the group totals are recalculated.
    ''' </summary>
    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click
        Dim cust_ballance_result As String = ""
        ' When m_1_1_1.Tag is "del" the pending change is a deletion. The balance is checked again
        ' for deleted_num, and the attachment archive is removed only after the table update
        ' succeeds.
        If m_1_1_1.Tag = "del" Then
            ' The balance is checked again, because the data may have changed between the delete
            ' click and the save. A False result shows the text returned in cust_ballance_result
            ' and keeps the row pending.
            If Not calc_customer_balance(Val(deleted_num), cust_ballance_result) Then
                MessageBox.Show(cust_ballance_result, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)

                Exit Sub
            End If
            ''''''''' zip deleting type

        Else
            ' Field rules are looked up under the key of form name plus group code. When the
            ' validator returns False, it stops the save here.
            If Not major.validator(GroupBox1, Cyvoro.info, Me.Name & "_" & moeen_code.Text) Then
                Exit Sub
            End If
            ''''''''''''''''''''shart tarfin hesab masalan masrafi '''''''''''''''''''
            If Val(m_1_1_2.Tag.ToString) >= 0 Then
                ' For an edit, the Tag holds the original number, for example "105". If NumLabel1
                ' still reads 105, nothing is checked; if it now reads 110, the save stops when
                ' count_num(110) is above 0. For a new record the Tag is "", Val gives 0, and the
                ' check also runs.
                If Val(m_1_1_2.Tag.ToString) <> Val(NumLabel1.Text) Then
                    If InfoTableAdapter.count_num(Val(NumLabel1.Text)) > 0 Then
                        MessageBox.Show("شماره حساب وارد شده تکراری است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If
            End If
            ' New records get their own duplicate-number check, whatever m_1_1_2.Tag holds.
            If m_1_1_3.Tag = "new" Then
                ''''''''''''''''''   shart tarfin hesab jadid '''''''''''''''''''''''
                If InfoTableAdapter.count_num(Val(NumLabel1.Text)) > 0 Then
                    MessageBox.Show("شماره حساب وارد شده تکراری است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

            '''''''''''''''''''''' shart por boudane tarikh '''''''''''''''''''''''
            If Not major.date_mask_is_full(MaskedTextBox1.Text) And MaskedTextBox1.BackColor <> Color.White Then
                MessageBox.Show("تاریخ افتتاح حساب وارده نشده است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If Not major.date_mask_is_full(MaskedTextBox2.Text) And MaskedTextBox2.BackColor <> Color.White Then
                MessageBox.Show("تاریخ تولد وارده نشده است", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If
        ' The progress indicator is shown with 1 and hidden with 2 further down, after the try
        ' block, so it is hidden even when the write fails.
        major.show_hide_progress(1)
        Try
            ' Nothing is written when AllowNew is False, but the UI reset below still runs.
            If InfoBindingSource.AllowNew Then
                ' EndEdit commits the bound controls' values into the row first. Without it,
                ' GetChanges could miss the current edit.
                InfoBindingSource.EndEdit()
                If Cyvoro.info.GetChanges IsNot Nothing Then
                    ' The change is logged from the table's change state before Update and
                    ' AcceptChanges, because after those calls the rows no longer show as changed.
                    major.log_writer(Cyvoro.info, "num", "شماره حساب", "", Text)
                    InfoTableAdapter.Update(Cyvoro.info)
                    Cyvoro.info.AcceptChanges()
                    ' The customer's attachment archive is deleted only after the table update has
                    ' succeeded. For deleted_num 1203 the file is
                    ' \data\base\zip_data\customer_info1203.zip. A failed file delete is ignored.
                    If m_1_1_1.Tag = "del" Then
                        Try
                            Dim dir_adr = major.pathh("\data\base\zip_data\customer_info" & deleted_num.ToString & ".zip")
                            If IO.File.Exists(dir_adr) Then
                                IO.File.Delete(dir_adr)

                            End If
                        Catch ex As Exception

                        End Try
                    End If
                    save_dialoge.ShowDialog()

                Else
                    MessageBox.Show("تغییراتی در اطلاعات داده نشده است که ذخیره کنم", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cyvoro.info.RejectChanges()
                End If

            End If

        Catch ex As Exception
            major.msg(ex.ToString)

            ' Any failure in the update rolls the in-memory table back to its last accepted state,
            ' which drops the pending insert, edit or delete.
            Cyvoro.info.RejectChanges()
        End Try


        major.butt_show_hide(m_1_1_3, True, m_1_1_2, True, m_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", BindingNavigator2, DataGridView1)

        ' Resetting AllowNew means a later save does nothing until a new or edit action runs
        ' again.
        InfoBindingSource.AllowNew = False
        major.show_hide_progress(2)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        ' tel_updater takes a control in the fifth position. An empty Control is passed so that
        ' nothing is written there.
        Dim dummy_label As New Control
        major.tel_updater(NumLabel1, F_nameTextBox, L_nameTextBox, TelTextBox, dummy_label, tb_mobile, tb_p_code, tb_email, AddTextBox)

        m_1_1_2.Tag = ""
        m_1_1_3.Tag = ""
        Try
            ' Recomputes the totals on customer_group_list, whose count is read by the limit check
            ' in new_butt_Click. Errors there are ignored.
            customer_group_list.calc_sum()
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "me_FormClosing"

    ''' <summary>
    ''' Saves the grid layout and the auto-picture checkbox state. Each save is wrapped on its own
    ''' so that one failure does not skip the other.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            major.grid_sett_saver(DataGridView1, Me.Name)

        Catch ex As Exception

        End Try
        Try
            major.form_stt_saver(Me.Name, auto_change_pic_cb.Name, auto_change_pic_cb.Checked.ToString, "forms_stt.mdf")

        Catch ex As Exception

        End Try

        Try
            ' Dispose is called again from the catch, so the form is disposed even if the first
            ' call throws.
            Me.Dispose()
        Catch ex As Exception
            Me.Dispose()
        End Try
    End Sub
#End Region

#Region "info_Load"

    ''' <summary>
    ''' Restores the grid layout, loads the customers of the selected group, restores the checkbox
    ''' and sets up combos, validation marks and menu permissions.
    ''' </summary>
    Private Sub info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.info, True, InfoBindingSource)
        Catch ex As Exception

        End Try
        ''''''''''''''''''''''''''''' daryaft group stt ''''''''''''''''''''''''
        Try
            ' Only rows whose group code matches customer_group_list.NumTextBox are loaded. Val
            ' turns a blank box into group 0.
            Me.InfoTableAdapter.FillBy_group_code(Me.Cyvoro.info, Val(customer_group_list.NumTextBox.Text))
            Me.Text = "افتتاح حساب مشتری هاگروه انتخابی : " & customer_group_list.Name_groupTextBox.Text
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Try
            NumLabel1.Enabled = False
            NumLabel1.BackColor = Color.LightSteelBlue
            NumLabel1.ReadOnly = True
        Catch ex As Exception

        End Try
        '''''''''''''''''''' pic changing reader''''''''''''''''
        Try
            ' "False" is the value used when no saved setting exists yet for the
            ' auto-change-picture checkbox.
            auto_change_pic_cb.Checked = major.form_stt_reader(Me.Name, auto_change_pic_cb.Name, "False", "forms_stt.mdf")

        Catch ex As Exception

        End Try
        acc_status_color()
        Me.Tag = ""
        read_combo_items(GroupBox1, Me.Name)
        ' Uses the same form-name-plus-group-code key as the validator in save, so the marks match
        ' the rules applied there.
        major.alarm_star_adder(GroupBox1, Cyvoro.info, Me.Name & "_" & moeen_code.Text)
        m_1_1_2.Tag = ""
        m_1_1_3.Tag = ""

        ' Menu status is set for the same three items, delete, edit and new, that carry the mode
        ' tags.
        menu_status1(m_1_1_1, m_1_1_2, m_1_1_3)

        ver_sub()
    End Sub

    ''' <summary>
    ''' Applies version-based permissions to Button4, the SMS and print drop-downs and the attach,
    ''' validator and search buttons. It is called after every mode change.
    ''' </summary>
    Sub ver_sub()
        versioning_butt_permission(New Button() {Button4}, New PictureBox() {ver_PictureBox1})
        versioning_toolstrip_dropdownbutton(send_sms_tb)
        versioning_toolstrip_dropdownbutton(print_button)


        versioning_toolstrip_button(New ToolStripButton() {attach_butt, ToolStripMenuItem1, search_butt})

    End Sub
#End Region

#Region "لیستکلاعضاءToolStripMenuItem_Click"

    ''' <summary>
    ''' Prints the customer list. It is refused when the grid is empty or a change is still unsaved.
    ''' </summary>
    Private Sub لیستکلاعضاءToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستکلاعضاءToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If save_butt.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim f As New olampus_ns.print_select
        Dim date_line As String = "تاریخ گزارش: " & major.current_date_read("olampus")
        Dim time_line As String = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        Dim user_line As String = "نام کاربر: " & major.current_user_read("olampus")
        ' print_select gets its settings as one "@"-separated string: table name, a filter,
        ' connection string, title, the version permission value followed by "37", the date, time
        ' and user lines, a flag, and the sort "ASC,num".
        f.Tag = Cyvoro.info.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ لیست مشخصات مشتریان @p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & _
                 date_line & "@" & time_line & "@" & user_line & "@True@" _
            & "ASC,num"
        ' The grid data is written to XML before the print dialog opens, so the dialog has data to
        ' read.
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.info.TableName)
        major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        f.ShowDialog()
    End Sub

#End Region

#Region "delete_butt_Click"

    ''' <summary>
    ''' Holds the number of the row staged for deletion. save_butt_Click reads it for the balance
    ''' recheck and the archive file name.
    ''' </summary>
    Dim deleted_num As Integer
    ''' <summary>
    ''' Stages a deletion after a balance check and a confirmation. The row is only removed from the
    ''' database when save runs.
    ''' </summary>
    Private Sub delete_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_1_1_1.Click
        Dim cust_ballance_result As String = ""
        If Cyvoro.info.Rows.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای حذف وجود ندارد")
            Exit Sub
        End If
        ' If the balance check fails, cancel_butt_Click is called to leave the form in browse
        ' state before exiting.
        If Not calc_customer_balance(Val(NumLabel1.Text), cust_ballance_result) Then

            MessageBox.Show(cust_ballance_result, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            cancel_butt_Click(sender, e)
            Exit Sub
        End If
        If MsgBox("کاربر گرامی:مطمئن هستید می خواهید ردیف انتخابی را حذف کنید؟", vbOKCancel, "هشدار حذف") = MsgBoxResult.Ok Then
            ' The number is stored before deletebutt runs, because the deleted row's values are
            ' read from deleted_num later on, not from NumLabel1.
            deleted_num = Val(NumLabel1.Text)
            major.butt_show_hide(m_1_1_3, True, m_1_1_2, True, m_1_1_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", BindingNavigator2, DataGridView1)

            save_butt.Tag = Val(NumLabel1.Text)
            major.deletebutt(InfoBindingSource, Cyvoro.info, m_1_1_1)
            ' GroupBox1 is disabled so the staged deletion cannot be mixed with field edits before
            ' saving.
            GroupBox1.Enabled = False
        End If
        ver_sub()
    End Sub
#End Region

#Region "me_KeyDown"

    ''' <summary>
    ''' Maps Escape and F2 to F12 to the form's actions. Each action key except F7, F10, F11 and F12
    ''' is ignored while its button is disabled.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F2
                If m_1_1_3.Enabled = False Then Exit Select
                new_butt_Click(sender, e)
            Case Keys.F3
                If m_1_1_2.Enabled = False Then Exit Select
                edit_butt_Click(sender, e)
            Case Keys.F4
                If m_1_1_1.Enabled = False Then Exit Select
                delete_butt_Click(sender, e)
            Case Keys.F5
                If save_butt.Enabled = False Then Exit Select
                save_butt_Click(sender, e)
            Case Keys.F6
                If cancel_butt.Enabled = False Then Exit Select
                cancel_butt_Click(sender, e)
            Case Keys.F7
                print_button.ShowDropDown()
            Case Keys.F8
                If attach_butt.Enabled = False Then Exit Select
                f8ToolStripButton1_Click(sender, e)

            Case Keys.F9
                If search_butt.Enabled = False Then Exit Select
                f9search_butt_Click(sender, e)
            Case Keys.F10
                send_sms_tb.ShowDropDown()
            Case Keys.F11
                f11ToolStripButton2_Click(sender, e)
            Case Keys.F12
                f12ToolStripButton3_Click(sender, e)

        End Select
        ' These run after every key press, including keys not listed above, so focus colouring and
        ' required-field marks stay current.
        major.foco(e, GroupBox1, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
        major.alarm_star_adder(GroupBox1, Cyvoro.info, Me.Name & "_" & moeen_code.Text)
    End Sub
#End Region

#Region "Button4_Click"

    ''' <summary>
    ''' Unlocks the account number for editing, but only when calc_customer_balance returns True for
    ''' the current number.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim cust_ballance_result As String = ""

        If Not calc_customer_balance(Val(NumLabel1.Text), cust_ballance_result) Then

            MessageBox.Show(cust_ballance_result, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If
        Try
            NumLabel1.Enabled = True
            NumLabel1.BackColor = Color.White
            NumLabel1.ReadOnly = False
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "functions"

    ''' <summary>
    ''' Any st_acc text other than the one set in new_butt_Click, including an empty box, shows as
    ''' pink.
    ''' </summary>
    Sub acc_status_color()
        Try
            If st_acc.Text = "حساب باز" Then
                st_acc.BackColor = Color.LightGreen
            Else
                st_acc.BackColor = Color.LightPink
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub st_acc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles st_acc.TextChanged
        acc_status_color()
    End Sub

    ''' <summary>
    ''' Opens the attachment dialog for the selected customer. It is refused when the grid is empty
    ''' or a change is unsaved.
    ''' </summary>
    Private Sub f8ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles attach_butt.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : هیچ عضوی را انتخاب نکرده اید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If save_butt.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' The button caption is kept in its Tag while the modal dialog is open and is restored
        ' afterwards.
        attach_butt.Tag = attach_butt.Text
        attach_butt.Text = "صبر کنید"
        attach_butt.Enabled = False
        Dim attachment As New oranus_att.attachment_new
        ' The dialog gets an "@"-separated descriptor: section name, customer number, the version
        ' permission value followed by "6", a caption ending in the last name, and a section tag.
        attachment.Tag = "customer_info@" & _
                    NumLabel1.Text & "@" & major.version_permission_enabler(ver_line_reader(6)).ToString & "6@" & _
                    " -عضو آقای / خانم :  " & _
                    L_nameTextBox.Text & "@customer_section"
        attachment.ShowDialog()
        attach_butt.Text = CType(attach_butt.Tag, String)
        attach_butt.Enabled = True
    End Sub

#End Region

#Region "reading picture and load to format"

    Private Sub p1Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Loads into PictureBox1 the attachment of this customer picked by the given text.
            ' Errors are shown and leave the image as it was.
            PictureBox1.Image = att_selectable_loader("customer_info", NumLabel1.Text, "نمون")
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub p2Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            PictureBox2.Image = att_selectable_loader("customer_info", NumLabel1.Text, "عکس متقا")
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

#End Region

#Region "ارسالپیامکبهToolStripMenuItem_Click"

    ''' <summary>
    ''' Queues a message for every customer loaded in the table, not only the selected one, then
    ''' opens the group sender.
    ''' </summary>
    Private Sub ارسالپیامکبهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهToolStripMenuItem.Click

        If save_butt.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim mydic1 As New Dictionary(Of String, String)
        Dim cus_code As Integer
        Dim object_sms_ As New group_sending_program
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : مشترکی برای ارسال پیامک وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Try
            For Each r As DataRow In Cyvoro.info.Rows
                ' Each row is re-read from the database by its num, so the message uses stored
                ' values rather than the grid copy. A missing key in the returned dictionary ends
                ' the loop and is caught below, after the rows added so far.
                cus_code = major.dt_compute_to_double(r("num"))


                mydic1 = major.sql_dic_return_query(Cyvoro.info.TableName, Cyvoro.info.TableName & ".*", "num=" & cus_code.ToString, My.Settings.mainConnectionString, 0)
                major.sms_list_adder(r("num"), mydic1("f_name"), mydic1("l_name"), mydic1("num"), 98, mydic1("mobile"), "از افتتاح حساب شما متشکریم" & vbNewLine & major.company_name_read("olampus"), major.current_date_read("olampus"), "پیام افتتاح حساب در تاریخ : " & major.current_date_read("olampus"), mydic1("group_name"), Val(mydic1("group_code")), My.Settings.mainConnectionString)
            Next r
            ' The list is saved to XML before the sender dialog opens, so the dialog works with
            ' the complete batch.
            major.sms_xml_saver()
            object_sms_.Tag = "پیام افتتاح حساب در تاریخ : " & major.current_date_read("olampus")

            object_sms_.ShowDialog()
            Exit Sub
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

#End Region

#Region "f12ToolStripButton3_Click"
    ''' <summary>
    ''' Reloads the table for the current group. F12 calls it too.
    ''' </summary>
    Private Sub f12ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            Me.InfoTableAdapter.FillBy_group_code(Me.Cyvoro.info, Val(customer_group_list.NumTextBox.Text))

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

#End Region

#Region "f11ToolStripButton2_Click"
    ''' <summary>
    ''' Loads the rows for the current date, which replaces the group-filtered list loaded at
    ''' startup.
    ''' </summary>
    Private Sub f11ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            InfoTableAdapter.FillBy_date(Cyvoro.info, major.current_date_read(soft_title))
        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try

    End Sub

#End Region

#Region "Button1_Click"
    ''' <summary>
    ''' Shared by Button1 and Button2. Each button's Tag names a ComboBox inside GroupBox1. After
    ''' the item-adder dialog closes, the combo is reloaded and its first item is selected if it has
    ''' any.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        Dim combo1 As New ComboBox
        Try

            ' A Tag that names no control, or a control that is not a ComboBox, throws here, and
            ' the error is shown through major.msg.
            combo1 = CType(GroupBox1.Controls.Item(CType(sender, Button).Tag.ToString), ComboBox)
            combo1 = combo1

            combo_item_adder.Tag = combo1.Name & "@" & Me.Name
            combo_item_adder.ShowDialog()
            combo_loader_uniy(combo1.Name, Me.Name, combo1)

            If combo1.Items.Count > 0 Then combo1.SelectedIndex = 0

            Exit Sub
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub
#End Region

    Private Sub چهپساندازToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چهپساندازToolStripMenuItem.Click
        If save_butt.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' The passbook print form gets the current customer number through its Tag.
        hesab_paper_print.Tag = NumLabel1.Text
        hesab_paper_print.ShowDialog()

    End Sub

    Private Sub ارسالپیامکبهفردانتخابشدهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهفردانتخابشدهToolStripMenuItem.Click
        If save_butt.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim my_sms_ As New unit_sms_sender
        If tb_mobile.Text <> "" Then
            ' The Tag gives the mobile number, passed through Val, then "@" and the message text.
            ' With no mobile number the form opens with no Tag set.
            my_sms_.Tag = Val(tb_mobile.Text).ToString & "@از افتتاح حساب شما متشکریم" & vbNewLine & major.company_name_read("olampus")
        End If
        my_sms_.Show()
        my_sms_.BringToFront()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MaskedTextBox1.Text = major.current_date_read("olampus")
        MaskedTextBox1.Focus()
    End Sub

    Private Sub InfoBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoBindingSource.PositionChanged

    End Sub

    Private Sub DataGridView1_CellErrorTextChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellErrorTextChanged

    End Sub

    ''' <summary>
    ''' Because this handler exists, the grid does not show its default data-error dialog, and bad
    ''' cell values are ignored without any message.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

#Region "search_butt_Click"
    Private Sub f9search_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_butt.Click


        If save_butt.Enabled Then
            MsgBox("کاربر گرامی: ابتدا اطلاعات را ذخیره نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' "c" is the mode passed to the search dialog.
        customer_search_sub.Tag = "c"
        customer_search_sub.ShowDialog()

    End Sub
#End Region

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Dim validator As New olampus_ns.validator_main
        ' The validator settings dialog gets the table name and the same form-name-plus-group-code
        ' key used elsewhere. The required-field marks are refreshed afterwards.
        validator.Tag = "info@" & Me.Name & "_" & moeen_code.Text
        validator.ShowDialog()
        major.alarm_star_adder(GroupBox1, Cyvoro.info, Me.Name & "_" & moeen_code.Text)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            PictureBox3.Image = att_selectable_loader("customer_info", NumLabel1.Text, "مهر")
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' With auto-change on, each move in the grid starts Timer1. The picture is then loaded in
    ''' Timer1_Tick, not inside the cell-change event. If starting fails, auto-change is switched
    ''' off.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        Try
            If auto_change_pic_cb.Checked Then
                Timer1.Start()
            End If
        Catch ex As Exception
            auto_change_pic_cb.Checked = False
        End Try

    End Sub

    Private Sub DataGridView1_CellMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseUp
    End Sub

    ''' <summary>
    ''' The timer is stopped first so that each start loads one picture. Tab 0 loads the PictureBox1
    ''' image and tab 1 the PictureBox2 image. Other tabs load nothing.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        If TabControl1.SelectedIndex = 0 Then
            p1Button3_Click(sender, e)
        End If
        If TabControl1.SelectedIndex = 1 Then
            p2Button5_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' This handler and the ones after it each play one help video from the tutorial\1003 folder.
    ''' </summary>
    Private Sub روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p1p_2_2_input_data_customer_define.wmv"))
    End Sub

    Private Sub روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p2p_2_3_input_data_attachment.wmv"))
    End Sub

    Private Sub روشکاهشدادناندازهضمیمههاToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles روشکاهشدادناندازهضمیمههاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p3p_2_4_input_data_attachment_change_format.wmv"))
    End Sub

    Private Sub روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p4p_2_5_input_data_prints.wmv"))
    End Sub

    Private Sub روشکارباتنظیماتهشدارهاToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles روشکارباتنظیماتهشدارهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p5p_2_6_input_data_alarms.wmv"))

    End Sub

    Private Sub روشارسالپیامبهمشتریانToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles روشارسالپیامبهمشتریانToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p6p_2_7_input_data_sms_sender.wmv"))

    End Sub

    Private Sub روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p7p_2_8_input_data_search.wmv"))

    End Sub

    Private Sub نکاتتکمیلیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نکاتتکمیلیToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p9p_2_10_input_data_good_notes.wmv"))

    End Sub

    Private Sub روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p8p_2_9_input_data_grid_column_align.wmv"))

    End Sub

    ''' <summary>
    ''' Opens help_cmenu as a context menu on Button8. Its items are the video handlers above.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        major.button_context_menu(Button8, help_cmenu)

    End Sub
End Class
