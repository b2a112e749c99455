''' <summary>
''' A Windows form for maintaining loan-type records, held in the vam_type table of the Cyvoro
''' dataset and bound to DataGridView1 through vam_typeBindingSource. New, edit and delete each put
''' the form into an editing state. The shared save handler then either checks a pending delete or
''' validates the name, and writes the table back through Vam_typeTableAdapter. The del_number field
''' carries the record number from the delete click to the save click. Function keys F2 to F7 call
''' the same handlers as the buttons.
''' </summary>
Public Class vam_type_form

    ''' <summary>
    ''' Declared here but not read by any of the handlers below.
    ''' </summary>
    Dim dtr As New cyvoro.traznameh_dtDataTable

    ''' <summary>
    ''' Set by delete_butt_Click from NumTextBox and read in save_butt_Click to count loans that
    ''' still use this type.
    ''' </summary>
    Private del_number As Integer

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_3_6_1_3.Click
        '----------------------------new---------------------------------
        Dim max As Integer = Vam_typeTableAdapter.max_num.GetValueOrDefault
        public_objects.major.newbutt(vam_typeBindingSource, Cyvoro.vam_type, NumTextBox, max, 1001)

        public_objects.major.butt_show_hide(m_3_6_1_3, True, m_3_6_1_2, True, m_3_6_1_1, True, save_button, True, cancel_button, True, Panel3, True, "new_edit", DataGridView1, DataGridView1)

        sandoq_name.Focus()

    End Sub

    Private Sub edit_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_3_6_1_2.Click
        Try
            ' The Try only guards the row count. When there are no rows, the message is shown and
            ' the handler exits before editing starts.
            If Cyvoro.vam_type.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        ' The layout is switched to "new_edit" before editbutt runs, which is the same order that
        ' new_butt_Click uses.
        public_objects.major.butt_show_hide(m_3_6_1_3, True, m_3_6_1_2, True, m_3_6_1_1, True, save_button, True, cancel_button, True, Panel3, True, "new_edit", DataGridView1, DataGridView1)

        public_objects.major.editbutt(vam_typeBindingSource, Cyvoro.vam_type)

        sandoq_name.Focus()

    End Sub

    Private Sub cancel_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        ' The buttons are restored to "save_cancel" first, then cancelbutt is called on the
        ' binding source and table.
        public_objects.major.butt_show_hide(m_3_6_1_3, True, m_3_6_1_2, True, m_3_6_1_1, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel", DataGridView1, DataGridView1)
        public_objects.major.cancelbutt(vam_typeBindingSource, Cyvoro.vam_type)
    End Sub

    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        'checking problems

        '1'''"""""""""""""""""""""""""
        If m_3_6_1_1.Tag = "del" = False Then
            If sandoq_name.Text = "" Then MessageBox.Show("کاربر گرامی:نام وام وارد نشده است") : Exit Sub

        Else
            ' In delete mode, this counts rows in vam whose vam_type_code equals del_number; the
            ' final 0 argument is passed to the helper unchanged. Any count above zero blocks the
            ' save.
            Dim c1 As Integer = public_objects.major.sql_agre_query("vam", "COUNT(num)", "[vam_type_code]=" & del_number.ToString, My.Settings.mainConnectionString2, 0)
            If c1 > 0 Then MsgBox("کاربر گرامی: برای این نوع وام تعداد: " & c1.ToString & "عدد وام صادر شده است" & vbCrLf & "به همین خاطر نمی توانید آنرا حذف نمایید", MsgBoxStyle.Information, "") : Exit Sub

        End If
        '1'''"""""""""""""""""""""""""

        public_objects.major.show_hide_progress(1)

        Try
            ' Changes are written only while AllowNew is true; the handler sets it back to False
            ' at the end, whatever the outcome.
            If vam_typeBindingSource.AllowNew Then
                vam_typeBindingSource.EndEdit()

                ' GetChanges returns Nothing when no row was added, changed or deleted; in that
                ' case pending edits are rejected and a message is shown instead of saving.
                If Cyvoro.vam_type.GetChanges IsNot Nothing Then
                    ' The log is written before Update and AcceptChanges, while the rows still
                    ' carry their pending changes.
                    public_objects.major.log_writer(Cyvoro.vam_type, "num", "کدنوع وام", "", Me.Text)
                    Vam_typeTableAdapter.Update(Cyvoro.vam_type)
                    ' AcceptChanges runs only after Update has succeeded, so a failed update goes
                    ' to the Catch block with the changes still pending.
                    Cyvoro.vam_type.AcceptChanges()

                    save_dialoge.ShowDialog()
                Else
                    Cyvoro.vam_type.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

        ' The layout reset, AllowNew = False and progress call 2 also run after an exception, so
        ' the form always leaves editing mode.
        public_objects.major.butt_show_hide(m_3_6_1_3, True, m_3_6_1_2, True, m_3_6_1_1, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel", DataGridView1, DataGridView1)
        vam_typeBindingSource.AllowNew = False
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            public_objects.major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception

        End Try

        Try
            ' A modal form is left to close normally. A modeless form is disposed explicitly here.
            If Modal Then e.Cancel = False Else Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Saved grid settings are restored first; a failure is reported and loading continues.
            public_objects.major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.vam_type, True, vam_typeBindingSource)

            ' The "c0" format shows the dirkard_mablaq column as currency with no decimal places.
            DataGridView1.Columns("dirkard_mablaq").DefaultCellStyle.Format = "c0"

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try


        Try
            public_objects.major.butt_show_hide(m_3_6_1_3, True, m_3_6_1_2, True, m_3_6_1_1, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel", DataGridView1, DataGridView1)

            ' cancelbutt runs before Fill, and the Tag is then cleared, so the form opens in
            ' non-editing mode and save does not take the delete branch.
            public_objects.major.cancelbutt(vam_typeBindingSource, Cyvoro.vam_type)
            Vam_typeTableAdapter.Fill(Cyvoro.vam_type)
            m_3_6_1_1.Tag = ""

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
            ' If loading fails, any partial changes in the table are discarded.
            Cyvoro.vam_type.RejectChanges()
        End Try

        Try
            ' ValueChanged is set to fire on every change of these two input boxes rather than
            ' only when they are validated.
            karmozd_darsad_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
            dirkard_tb.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange

        Catch ex As Exception

        End Try

        public_objects.menu_status1(m_3_6_1_1, m_3_6_1_2, m_3_6_1_3)


    End Sub

    Private Sub delete_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_3_6_1_1.Click

        If Cyvoro.vam_type.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim dr As DialogResult

        dr = MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی")

        If dr = MsgBoxResult.Yes Then

            ' Val turns a non-numeric or empty NumTextBox into 0, so del_number would then be 0.
            del_number = Val(NumTextBox.Text)

            public_objects.major.butt_show_hide(m_3_6_1_3, True, m_3_6_1_2, True, m_3_6_1_1, True, save_button, True, cancel_button, True, Panel3, True, "new_edit", DataGridView1, DataGridView1)

            public_objects.major.deletebutt(vam_typeBindingSource, Cyvoro.vam_type, m_3_6_1_1)

            ' The edit panel is disabled so that only save or cancel can follow the delete.
            Panel3.Enabled = False

        End If

    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode

            Case Keys.F2
                ' Each function key acts only when its matching button or menu item is enabled, so
                ' keyboard use follows the same state as the mouse.
                If m_3_6_1_3.Enabled Then
                    new_butt_Click(sender, e)
                End If

            Case Keys.F3
                If m_3_6_1_2.Enabled Then
                    If m_3_6_1_2.Enabled = True Then
                        edit_butt_Click(sender, e)
                    End If
                End If

            Case Keys.F4
                If m_3_6_1_1.Enabled Then
                    delete_butt_Click(sender, e)
                End If

            Case Keys.F5
                If save_button.Enabled Then
                    save_butt_Click(sender, e)
                End If

            Case Keys.F6
                If cancel_button.Enabled Then
                    cancel_butt_Click(sender, e)
                End If
            Case Keys.F7
                ' F7 calls the print handler without checking whether print_button is enabled.
                print_button_Click(sender, e)

            Case Keys.Up
                DataGridView1.Select()
                DataGridView1.Focus()

            Case Keys.Down
                DataGridView1.Select()
                DataGridView1.Focus()

            Case Keys.Escape
                Me.Close()

        End Select

        ' This runs for every key, including keys not handled above.
        public_objects.major.foco(e, Panel3, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))

    End Sub

    Private Sub print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If


        Dim w As New olampus_ns.print_select

        Dim info1 As String = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
        Dim info2 As String = "ساعت چاپ: " & Format(Now, "HH:mm:ss")
        Dim info3 As String = "نام کاربر: " & public_objects.major.current_user_read("olampus")

        ' The print dialog gets its parameters as one "@"-separated string in its Tag. The string
        ' holds the table name, the filter num<1100, the connection string, the title, the values
        ' from the permission helper, three header lines and the sort order ASC,num.
        w.Tag = Cyvoro.vam_type.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ لیست وام ها @p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & info1 & "@" & info2 & "@" & info3 & "@True" & "@ASC,num"

        ' The grid data is exported before the dialog opens, so the dialog can use the current
        ' rows.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.vam_type.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        w.ShowDialog()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1006\p6p_4_6_vam_type.wmv"))

    End Sub

End Class
