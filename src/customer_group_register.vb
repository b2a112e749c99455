''' <summary>
''' Maintains the group_register table through a form. Loading fills the typed table, and new, edit
''' and delete prepare changes that reach the database only when save runs. Function keys F2 to F6
''' call the same handlers as the buttons, but only while that button is enabled. delete_butt.Tag
''' and deleted_num carry a pending deletion from the delete click to the next save, where a group
''' that still has members is refused before anything is written. Grid layout is stored under the
''' form's name: it is read on load and written on closing.
''' </summary>
Public Class customer_group_register
    ''' <summary>
    ''' Holds the group number captured when a delete is confirmed, and save passes it to
    ''' count_group_code. It stays 0 until the first confirmed delete.
    ''' </summary>
    Dim deleted_num As Integer = 0
    ''' <summary>
    ''' Each shortcut checks Enabled first, so a key cannot run an action the current mode has
    ''' switched off. For example, F5 does nothing while save_butt is disabled.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If new_butt.Enabled = True Then
                    new_butt_Click(sender, e)
                End If
            Case Keys.F3
                If edit_butt.Enabled = True Then
                    edit_butt_Click(sender, e)
                End If
            Case Keys.F4
                If delete_butt.Enabled = True Then
                    delete_butt_Click(sender, e)
                End If
            Case Keys.F5
                If save_butt.Enabled = True Then
                    save_butt_Click(sender, e)
                End If
            Case Keys.F6
                If cancel_butt.Enabled = True Then
                    cancel_butt_Click(sender, e)
                End If
            Case Keys.Escape
                Me.Close()
        End Select
        public_objects.major.foco(e, GroupBox1, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors while saving the grid layout are swallowed so they never stop the form from
        ' closing.
        Try
            public_objects.major.grid_sett_saver(Group_registerDataGridView, Me.Name)
        Catch ex As Exception

        End Try

        Try
            MyBase.Dispose()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub group_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Uses the same Me.Name key that FormClosing writes with, so the layout saved at
            ' closing is restored for this form.
            public_objects.major.grid_sett_loader(Group_registerDataGridView, Me.Name, Fenbetor_givetake.group_register, True, Group_registerBindingSource)
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' Browsing before the groups come in, so that showing them writes nothing into them.
        public_objects.major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", Group_registerDataGridView, Group_registerDataGridView)
        Me.Group_registerTableAdapter.Fill(Me.Fenbetor_givetake.group_register)

    End Sub

    Private Sub new_butt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles new_butt.Click
        Try
            Dim max_num As Integer
            ' Reads the highest stored group number, passing 0 as the last argument. newbutt then
            ' receives this value together with 1001.
            max_num = public_objects.major.sql_agre_query(Fenbetor_givetake.group_register.TableName, "MAX(num) AS max_num", "", My.Settings.mainConnectionString, 0)
            public_objects.major.newbutt(Group_registerBindingSource, Fenbetor_givetake.group_register, num_tb, max_num, 1001)
            public_objects.major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", Group_registerDataGridView, Group_registerDataGridView)
            public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
            GroupBox1.Enabled = True
            ' Clearing the tag means the next save skips the member check, which is meant only for
            ' deletions.
            delete_butt.Tag = ""

            ' Setting the index to -1 lets the SelectedIndexChanged handler blank Label2 when a
            ' type was previously selected.
            Acc_typeComboBox.SelectedIndex = -1

            TextBox2.Focus()

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)

        End Try
    End Sub

    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click
        ' Only a pending deletion is checked, by counting rows in the info adapter for the number
        ' held in deleted_num. If any exist, for example 3, the message shows 3 and save returns
        ' before the progress display and the button reset. The deletion then stays pending in the
        ' in-memory table.
        If delete_butt.Tag = "del" Then
            Dim result As Integer = 0
            result = (New zaltatra.cyvoroTableAdapters.infoTableAdapter).count_group_code(deleted_num).Value
            If result > 0 Then
                MessageBox.Show("کاربر گرامی:برای این گروه تعداد : " + result.ToString + "عضو تعریف شده است پس نمی توانید آنرا حذف کنید")
                Exit Sub
            End If
        End If

        public_objects.major.show_hide_progress(1)

        Try
            If Group_registerBindingSource.AllowNew = True Then
                ' EndEdit pushes the bound controls' current edit into the table so that
                ' GetChanges can see it.
                Group_registerBindingSource.EndEdit()


                If Fenbetor_givetake.group_register.GetChanges IsNot Nothing Then
                    ' Logging runs before Update because the adapter's Update accepts each row it
                    ' writes, and those rows then no longer show as changed.
                    public_objects.major.log_writer(Fenbetor_givetake.group_register, "num", "کد گروه", "", Me.Text)

                    Group_registerTableAdapter.Update(Fenbetor_givetake.group_register)

                    Fenbetor_givetake.group_register.AcceptChanges()

                    My.Forms.save_dialoge.ShowDialog()


                Else
                    ' When nothing has changed, RejectChanges drops any leftover edit state before
                    ' the notice is shown.
                    Fenbetor_givetake.group_register.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")

                End If
            End If


        Catch ex As Exception

            public_objects.major.msg(ex.ToString)
        End Try
        ' These reset steps run whether the save succeeded, threw an error or found nothing to
        ' save.
        public_objects.major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", Group_registerDataGridView, Group_registerDataGridView)
        Group_registerBindingSource.AllowNew = False
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)

        public_objects.major.show_hide_progress(2)
        GroupBox1.Enabled = False
    End Sub

    Private Sub edit_butt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles edit_butt.Click
        Try
            ' Any error while reading the row count is ignored, and editing continues.
            If Fenbetor_givetake.group_register.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", vbInformation, "")
                Exit Sub
            End If
        Catch ex As Exception

        End Try
        public_objects.major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", Group_registerDataGridView, Group_registerDataGridView)

        public_objects.major.editbutt(Group_registerBindingSource, Fenbetor_givetake.group_register)

        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
        ' Like new, editing clears the pending-delete flag.
        delete_butt.Tag = ""
    End Sub

    Private Sub delete_butt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delete_butt.Click

        If Fenbetor_givetake.group_register.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", vbInformation, "")
            Exit Sub
        End If

        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", vbYesNo, "اخطار جدی") = vbYes Then

            ' Val reads the leading number, so "12a" gives 12 and an empty box gives 0. CInt
            ' rounds a fraction, so 12.6 becomes 13.
            deleted_num = CInt(Val(num_tb.Text))
            public_objects.major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", Group_registerDataGridView, Group_registerDataGridView)
            public_objects.major.deletebutt(Group_registerBindingSource, Fenbetor_givetake.group_register, delete_butt)
            GroupBox1.Enabled = False
            ' Marks the deletion so that save checks for members of deleted_num before anything is
            ' written.
            delete_butt.Tag = "del"
        End If

    End Sub

    Private Sub cancel_butt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancel_butt.Click
        public_objects.major.butt_show_hide(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", Group_registerDataGridView, Group_registerDataGridView)
        public_objects.major.cancelbutt(Group_registerBindingSource, Fenbetor_givetake.group_register)
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        ' Keystrokes in TextBox3 pass through the shared numeric filter.
        public_objects.major.numeric_text_box(sender, e)
    End Sub

    Private Sub Acc_typeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Acc_typeComboBox.SelectedIndexChanged
        Try
            Select Case Acc_typeComboBox.SelectedIndex
                Case Is > -1
                    ' The index is offset by 1001 to form the code: the first item gives "1001"
                    ' and the third gives "1003".
                    Label2.Text = CStr(Acc_typeComboBox.SelectedIndex + 1001)
                Case -1
                    Label2.Text = ""
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The relative tutorial path goes through pathh before it is handed to the player.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1003\p1p_2_2_input_data_customer_define.wmv"))
    End Sub
End Class
