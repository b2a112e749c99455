''' <summary>
''' Maintains the financial-year records in Cyvoro.finc_year_list, shown in DataGridView1 through
''' Finc_year_listBindingSource and edited in the fields on Panel4. Load restores the grid layout
''' saved under the form's Name, fills the table through Finc_year_listTableAdapter and puts the
''' buttons into the "save_cancel" state. New, edit and delete switch the buttons to "new_edit", and
''' save or cancel return them to "save_cancel". Save writes pending changes to the database only
''' while the binding source has AllowNew set. It skips its field checks when delete_button.Tag is
''' "del". F2 to F7 mirror the toolbar buttons.
''' </summary>
Public Class finc_year_reg
    ''' <summary>
    ''' Each shortcut calls the button's Click handler directly, so the Enabled test is the only
    ''' thing that stops a key such as F5 from acting in the wrong state. F7 has no such test and
    ''' runs print at any time.
    ''' </summary>
    Private Sub bank_infoo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If new_button.Enabled = True Then new_button_Click(sender, e)
            Case Keys.F3
                If edit_button.Enabled = True Then edit_button_Click(sender, e)
            Case Keys.F4
                If delete_button.Enabled = True Then delete_button_Click(sender, e)
            Case Keys.F5
                If save_button.Enabled = True Then save_button_Click(sender, e)
            Case Keys.F6
                If cancel_button.Enabled = True Then cancel_button_Click(sender, e)
            Case Keys.F7
                print_button_Click(sender, e)
            ' Up and Down move focus to the grid only while new_button is enabled.
            Case Keys.Up
                If new_button.Enabled = True Then
                    DataGridView1.Focus()
                    DataGridView1.Focus()
                End If
            Case Keys.Down
                If new_button.Enabled = True Then
                    DataGridView1.Focus()
                    DataGridView1.Focus()
                End If
            Case Keys.Escape
                Me.Close()
        End Select
        ' foco runs after the Select for every key, handled or not, with Panel4, the active
        ' control and two colours.
        public_objects.major.foco(e, Panel4, ActiveControl, Color.White, Color.FromArgb(255, 255, 192))

    End Sub

    Private Sub bank_infoo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Saves the layout under the same key, Me.Name, that grid_sett_loader reads at load.
            ' Any error is swallowed, so a failure here does not stop the form from closing.
            public_objects.major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try
            public_objects.major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.finc_year_list, True, Finc_year_listBindingSource)

            ' "n0" shows numbers with group separators and no decimals, so 1234567.8 displays as
            ' 1,234,568. A missing column only throws into the empty Catch.
            Me.DataGridView1.Columns("first_mojoodi").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try

        ' Fill sits outside any Try, so a database error here leaves Load.
        Me.Finc_year_listTableAdapter.Fill(Me.Cyvoro.finc_year_list)



        public_objects.major.show_hide_progress(1)
        Try

            public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", DataGridView1, DataGridView1)
            ' Load ends in the same state that the cancel button leaves.
            public_objects.major.cancelbutt(Finc_year_listBindingSource, Cyvoro.finc_year_list)
            public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
            ' An empty tag makes save run its field checks.
            delete_button.Tag = ""

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
            Cyvoro.finc_year_list.RejectChanges()
            public_objects.major.show_hide_progress(2)

        End Try
        public_objects.major.show_hide_progress(2)

    End Sub

    Private Sub new_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_button.Click


        ' max_num returns a nullable value, so an empty table gives 0 through GetValueOrDefault.
        ' That value and 1001 are passed to newbutt together with NumTextBox.
        Dim max_num = Finc_year_listTableAdapter.max_num()
        public_objects.major.newbutt(Finc_year_listBindingSource, Cyvoro.finc_year_list, NumTextBox, max_num.GetValueOrDefault, 1001)


        public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", DataGridView1, DataGridView1)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)



        ' A new record starts with MaskedTextBox2 set to the current date read with soft_title,
        ' and focus goes there.
        MaskedTextBox2.Text = public_objects.major.current_date_read(public_objects.soft_title)

        MaskedTextBox2.Focus()
    End Sub

    Private Sub edit_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_button.Click
        Try
            If Cyvoro.finc_year_list.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch Ex As Exception

        End Try


        ' The buttons change state before editbutt puts the current row into edit.
        public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", DataGridView1, DataGridView1)
        public_objects.major.editbutt(Finc_year_listBindingSource, Cyvoro.finc_year_list)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)

    End Sub

    Private Sub delete_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_button.Click

        If Cyvoro.finc_year_list.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        ' Nothing is changed unless the user answers Yes.
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟" _
               , MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "new_edit", DataGridView1, DataGridView1)

            public_objects.major.deletebutt(Finc_year_listBindingSource, Cyvoro.finc_year_list, delete_button)


            ' Panel4 is disabled after deletebutt runs.
            Panel4.Enabled = False

        End If

    End Sub

    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click

        ' With the tag at "del", save goes ahead even when the fields are blank. Otherwise any one
        ' of the three boxes being empty stops the save before the progress display starts.
        If delete_button.Tag <> "del" Then
            If MaskedTextBox2.Text = "" Or _
            MaskedTextBox1.Text = "" Or _
            register_date_tb.Text = "" Then

                MsgBox("کاربر گرامی :نام بانک و یا شماره حساب مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        End If


        public_objects.major.show_hide_progress(1)
        Try
            ' When AllowNew is False nothing is written, but the buttons are still reset below.
            If Finc_year_listBindingSource.AllowNew = True Then
                ' EndEdit pushes the pending edit into the table so that GetChanges can see it. If
                ' nothing changed, GetChanges returns Nothing and the else branch rejects any
                ' changes and shows a message.
                Finc_year_listBindingSource.EndEdit()

                If Me.Cyvoro.finc_year_list.GetChanges IsNot Nothing Then
                    ' The log is written before Update while the row states still show what
                    ' changed, keyed on the "num" column.
                    public_objects.major.log_writer(Cyvoro.finc_year_list, "num", "کد سند", "", Text)
                    Finc_year_listTableAdapter.Update(Me.Cyvoro.finc_year_list)
                    Cyvoro.finc_year_list.AcceptChanges()

                Else
                    Cyvoro.finc_year_list.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                End If
            End If
        Catch ex As Exception
            ' After an error the code below still resets the buttons, while the table keeps its
            ' unsaved changes.
            public_objects.major.msg(ex.ToString)
        End Try
100:


        public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", DataGridView1, DataGridView1)
        ' Every save attempt clears AllowNew, so the next save writes only once AllowNew is True
        ' again.
        Finc_year_listBindingSource.AllowNew = False
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
        public_objects.major.show_hide_progress(2)

    End Sub

    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click

        public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel4, True, "save_cancel", DataGridView1, DataGridView1)
        public_objects.major.cancelbutt(Finc_year_listBindingSource, Cyvoro.finc_year_list)
        public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, public_objects.soft_title)
    End Sub

    Private Sub print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
        ' This test counts grid rows, while edit and delete count the table's rows.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim nf As New olampus_ns.print_select
        ' The tag is one "@"-separated string of the table name, the filter num<1100, the
        ' connection string, a title, "p", and the permission result with "37" appended.
        nf.Tag = Cyvoro.finc_year_list.TableName & "@num<1100@" & My.MySettings.Default.mainConnectionString & "@ لیست بانک ها @p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37"
        ' Both this call and sett_writer2_all run before the modal dialog opens.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.finc_year_list.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        nf.ShowDialog()


    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The three date buttons read the current date with "olampus", while new_button reads it
        ' with soft_title.
        register_date_tb.Text = public_objects.major.current_date_read("olampus")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MaskedTextBox1.Text = public_objects.major.current_date_read("olampus")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MaskedTextBox2.Text = public_objects.major.current_date_read("olampus")


    End Sub
End Class
