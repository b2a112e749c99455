''' <summary>
''' A form that lists rows of the info table in a grid and lets the user filter them by date, update
''' a row's status and print the list. On load it restores the saved grid layout and fills the table
''' with the current date's rows. ComboBox1 sets one of three radio buttons, and those buttons pick
''' the data: the current date, every row, or a custom range typed into two masked boxes. Each fill
''' is wrapped in show_hide_progress(1) and show_hide_progress(2), and fill errors are passed to
''' msg. The grid layout is saved again when the form closes.
''' </summary>
Public Class moed_show_form
    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Saving here lets grid_sett_loader restore this session's column layout on the next
            ' load, and any failure is ignored so the form always closes.
            public_objects.major.grid_sett_saver(InfoDataGridView, Me.Name)
        Catch ex As Exception

        End Try
        Try
            Me.Dispose()
        Catch ex As Exception
            Me.Dispose()
        End Try
    End Sub
    Private Sub c2_RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Panel1 is shown only while RadioButton2 is checked, so the custom-range controls are
        ' hidden for the other two modes.
        If RadioButton2.Checked = True Then
            Panel1.Show()
        Else
            Panel1.Hide()
        End If
    End Sub
    Private Sub c1_RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Fill has no filter and loads every row; the closing progress call still runs when the
        ' fill throws, because the catch only reports the error.
        public_objects.major.show_hide_progress(1)
        Try
            Me.InfoTableAdapter.Fill(Me.Cyvoro2.info)
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim current_date As String
        Try
            ' Errors here, such as a missing "price" column, are ignored so the data still loads.
            public_objects.major.grid_sett_loader(InfoDataGridView, MyBase.Name, Me.Cyvoro2.info, True, InfoBindingSource)
            ' N0 adds group separators and drops decimals, so 1234567.8 is shown as 1,234,568.
            Me.InfoDataGridView.Columns("price").DefaultCellStyle.Format = "N0"
        Catch ex As Exception

        End Try
        public_objects.major.show_hide_progress(1)
        Try
            ' The same string is used as both bounds, so only rows for the current date are
            ' loaded.
            current_date = public_objects.major.current_date_read("olampus")
            Me.InfoTableAdapter.FillBy_date_date(Me.Cyvoro2.info, current_date, current_date)
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        public_objects.major.show_hide_progress(1)
        Try
            ' The masked texts are passed as they are, so a malformed date fails inside the
            ' adapter and is reported through msg.
            Me.InfoTableAdapter.FillBy_date_date(Me.Cyvoro2.info, Me.MaskedTextBox1.Text, Me.MaskedTextBox2.Text)
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub c0_RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Dim current_date As String
        public_objects.major.show_hide_progress(1)
        Try
            current_date = public_objects.major.current_date_read("olampus")
            Me.InfoTableAdapter.FillBy_date_date(Me.Cyvoro2.info, current_date, current_date)
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If InfoDataGridView.Rows.Count = 0 Then
            MsgBox("کاربر گرامی :ابتدا چک مورد نظر را انتخاب نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Try
            ' The Tag passes the number to the dialog, and its st value is written back
            ' afterwards; Val gives 0 for non-numeric text, and FindBynum then finds no row and
            ' the assignment throws.
            cheque_current_state.Tag = Me.num_TextBox1.Text
            cheque_current_state.ShowDialog()
            Me.Cyvoro2.info.FindBynum(CInt(Val(Me.num_TextBox1.Text)))("statuss") = cheque_current_state.st
            cheque_current_state.Dispose()
            ' AcceptChanges marks the edit as unchanged, so the new status stays only in the
            ' in-memory table.
            Me.Cyvoro2.info.AcceptChanges()
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If InfoDataGridView.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim print_select_form As New olampus_ns.print_select
        ' The fields are joined with "@"; the permission result is followed directly by
        ' "vch_2012_4" with no separator.
        print_select_form.Tag = Me.Cyvoro2.info.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@ لیست مشخصات چک ها @p@" + public_objects.major.version_permission_enabler(4).ToString + "vch_2012_4"
        public_objects.major.grid_print_data_to_xml(Me.Cyvoro2, Me.Cyvoro2.info.TableName)
        public_objects.major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")
        print_select_form.ShowDialog()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Setting Checked raises that radio button's handler, which does the fill; choosing a mode
        ' that is already checked raises no event.
        Select Case Me.ComboBox1.SelectedIndex
            Case 0
                Me.RadioButton1.Checked = True
            Case 1
                Me.RadioButton3.Checked = True
            Case 2
                Me.RadioButton2.Checked = True
        End Select
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Both boxes get the current date for a one-day range, and nothing is loaded until Button1
        ' is clicked.
        Me.MaskedTextBox1.Text = public_objects.major.current_date_read("olampus")
        Me.MaskedTextBox2.Text = public_objects.major.current_date_read("olampus")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1002\p9p_2_8_moed_cheque.wmv"))
    End Sub
End Class
