''' <summary>
''' Shows a cheque-status report for one cheque book, picked after choosing a bank, and can print
''' it. Button2 opens the bank list and Button5 opens the cheque-book picker, which fills TextBox7.
''' F2 or Button4 then loads check_st_list from that number. F8 or Button1 writes the table to XML
''' and opens the print form. Grid column settings are loaded on Load and saved on closing, keyed by
''' the form's Name.
''' </summary>
Public Class rep_daste_check

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Save errors are swallowed so that closing is never blocked.
            public_objects.major.grid_sett_saver(Me.DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
        Try
            Me.Dispose()
        Catch ex As Exception
            Me.Dispose()
        End Try
    End Sub

    Private Sub info_print_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.F2
                ' Both KeyDown handlers run for each key, so F2 also sets DialogResult in
                ' date_chooser_KeyDown.
                f2Button4_Click(sender, e)
            Case Keys.F8
                f8Button1_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub date_chooser_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case Keys.Return
        End Select
    End Sub

    Private Sub bank_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the loader throws, the price format on the next line is skipped.
            public_objects.major.grid_sett_loader(Me.DataGridView1, Me.Name, Me.Cyvoro2.check_st_list, True, Me.Check_st_listBindingSource)
            ' "N0" rounds and groups digits, e.g. 1234567.8 shows as 1,234,568.
            Me.DataGridView1.Columns("price").DefaultCellStyle.Format = "N0"
        Catch ex As Exception

        End Try


    End Sub

    Private Sub f2Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            If String.IsNullOrEmpty(Me.TextBox7.Text) = True Then
                MsgBox("شماره دسته چک انتخاب نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            public_objects.major.show_hide_progress(1)
            ' Val reads only leading digits and CInt rounds, so "12ab" queries 12 and "ab" queries
            ' 0.
            Me.Check_st_listTableAdapter.FillBy_daste_check_code(Me.Cyvoro2.check_st_list, CInt(Val(Me.TextBox7.Text)))
        Catch ex As Exception
            public_objects.major.err_msg(ex)
        End Try
        ' Runs after both success and errors, but not after the early exit above, which comes
        ' before the progress indicator is shown.
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub f8Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim print_select_form As New olampus_ns.print_select, search_text As String = "", filter_text As String = "", s_date As String = "", e_date As String = ""
        s_date = "تاریخ گزارش: " & public_objects.major.current_date_read("olampus")
        e_date = "گزارش چک های صادره به مشتریان "
        ' A single '@'-delimited string carries the table name, the connection string, the title,
        ' the permission value joined to a fixed token, the empty search and filter, and the date
        ' label. Field order must match what print_select splits.
        print_select_form.Tag = Me.Cyvoro2.check_st_list.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & e_date & "@p@" & public_objects.major.version_permission_enabler(4).ToString & "vch_2012_4@" & search_text & "@" & filter_text & "@" & s_date
        ' The table is exported before the dialog opens.
        public_objects.major.grid_print_data_to_xml(Me.Cyvoro2, Me.Cyvoro2.check_st_list.TableName)

        public_objects.major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")
        print_select_form.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            rep_bank_list_select.Show()
            rep_bank_list_select.BringToFront()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Both a non-Nothing Tag and a positive bank code are required before the picker opens.
        If Not Button5.Tag Is Nothing Then

            If Val(Me.Bank_codeTextBox.Text) > 0 Then

                rep_daste_cheque_list.Tag = Button5.Tag
                rep_daste_cheque_list.ShowDialog()
                If rep_daste_cheque_list.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' The number is read before Dispose below, which discards the default
                    ' instance.
                    Me.TextBox7.Text = rep_daste_cheque_list.num_textbox.Text

                End If
                rep_daste_cheque_list.Dispose()
            Else
                MsgBox("کاربر گرامی : بانک مورد نظر را انتخاب نکرده اید")
            End If
        Else
            MsgBox("کاربر گرامی : بانک مورد نظر را انتخاب نکرده اید")
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1004\p4p_4_4_reps_daste_cheque.wmv"))
    End Sub
End Class
