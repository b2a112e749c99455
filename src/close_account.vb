''' <summary>
''' Records the closing of one customer account. On load it fills the info table for the account
''' number taken from close_acc_customer_list and switches straight into edit mode. It also shows
''' that form's balance, plus loan and remaining-instalment totals summed from vamtotalrep. F5 or
''' the save button validates the closing fields, warns when balance or remaining instalments exceed
''' zero, and still writes pending row changes through InfoTableAdapter. Saving only writes when
''' edit mode has set InfoBindingSource.AllowNew; save then clears it and disables GroupBox1.
''' </summary>
Public Class close_account

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' A modal form is simply allowed to close; a modeless one is disposed instead.
            If Modal Then e.Cancel = False Else Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F5
                ' F5 runs the same path as the save button, validation included.
                Call f5save_butt_Click(sender, e)
        End Select

        ' Runs for every key, after the Escape and F5 handling.
        major.foco(e, Me.GroupBox1, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))

    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Val returns 0 for non-numeric text, so an empty account number fills with account 0.
            Me.InfoTableAdapter.FillBy_num(Me.Cyvoro.info, CInt(Val(close_acc_customer_list.customer_num_acc.Text)))

            ' Edit mode is entered at once because save only writes while AllowNew is set; with no
            ' row loaded the edit handler shows a message and returns before enabling anything.
            Call edit_butt_Click(sender, e)

            major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)


            MaskedTextBox1.Text = major.current_date_read(soft_title)

            Me.account_balance_tb.Text = close_acc_customer_list.account_balance_tb.Text

            ' The account number passes through Val before being concatenated into the filter, so
            ' only a number reaches the query text.
            Me.vam_sum_tb.Text = major.sql_agre_query("vamtotalrep", "SUM([vam_mablaq])", "[customer_account_num]=" & Val(close_acc_customer_list.customer_num_acc.Text), My.Settings.mainConnectionString, 0)

            Me.aqsat_remain_sum_tb.Text = major.sql_agre_query("vamtotalrep", "SUM([aqsat_mandeh_sum])", "[customer_account_num]=" & Val(close_acc_customer_list.customer_num_acc.Text), My.Settings.mainConnectionString, 0)


            ' No grouping here: Mono's Binding (OnPropertyChanged into the Double columns) cannot parse "3,000,000" back.


            MaskedTextBox1.Focus()

        Catch ex As Exception

            major.msg(ex.ToString)

        End Try

        ' Focus errors here are ignored, and focus ends back on the date field.
        Try
            Me.account_balance_tb.Focus()
            Me.aqsat_remain_sum_tb.Focus()
            Me.vam_sum_tb.Focus()
            MaskedTextBox1.Focus()

        Catch ex As Exception

        End Try

    End Sub

    Function validator() As Boolean
        ' Starts True; each failed check adds a message to validation_result's list and sets it
        ' False, so all problems are reported together. No check runs while delete_butt.Tag is
        ' "del".
        validator = True

        If delete_butt.Tag <> "del" Then

            validation_result.ListBox1.Items.Clear()

            If Val(MaskedTextBox1.Text) = 0 Then

                validation_result.ListBox1.Items.Add("تاریخ بستن حساب  وارد نشده است")
                validator = False
            End If


            If txt_ellat1.Text = "" Then

                validation_result.ListBox1.Items.Add("لطفا توضیحات را وارد کنید")
                validator = False
            End If

            If Com_stt_acc.Text = "" Then

                validation_result.ListBox1.Items.Add("وضعیت حساب وارد نشده است")
                validator = False
            End If

        End If
    End Function

    Private Sub f5save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click

        '''''''validation 
        Try
            If validator() = False Then
                validation_result.ShowDialog()
                Exit Sub
            End If
        Catch ex As Exception
            major.msg(ex.Message)
        End Try


        major.show_hide_progress(1)

        Try

            ' Commas are stripped first because Val stops at a comma: "3,000,000" would read as 3.
            ' The warning only informs; saving continues.
            If (Val(account_balance_tb.Text.Replace(",", "")) > 0 Or _
                Val(aqsat_remain_sum_tb.Text.Replace(",", "")) > 0) Then

                MessageBox.Show("کاربر گرامی : " + vbCrLf + "موجودی این حساب: " + major.format_number(account_balance_tb.Text) + " ریال " + vbCrLf + "جمع اقساط مانده: " + _
                major.format_number(aqsat_remain_sum_tb.Text) + "ریال می باشد.", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If

            If Me.InfoBindingSource.AllowNew = True Then

                Me.InfoBindingSource.EndEdit()

                ' GetChanges returns Nothing when no row was modified, so the edits are rejected
                ' and the user is told nothing changed.
                If Me.Cyvoro.info.GetChanges() IsNot Nothing Then

                    major.log_writer(Me.Cyvoro.info, "num", "شماره سیسستم", "", Me.Text)

                    Me.InfoTableAdapter.Update(Me.Cyvoro.info)
                    ' After Update, AcceptChanges marks the rows unchanged, so a second save finds
                    ' no changes.
                    Me.Cyvoro.info.AcceptChanges()
                    save_dialoge.ShowDialog()

                Else
                    Me.Cyvoro.info.RejectChanges()

                    MessageBox.Show("تغییراتی در اطلاعات داده نشده است تا ذخیره کنم", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        Catch ex As Exception
            major.msg(ex.Message)

            ' A failed update discards all pending edits from the table.
            Me.Cyvoro.info.RejectChanges()

        End Try

        ' Whatever happened above, the buttons reset, AllowNew is cleared and the group box is
        ' disabled.
        major.butt_show_hide(Me.new_butt, True, Me.edit_butt, True, Me.delete_butt, True, Me.save_butt, True, Me.cancel_butt, True, Me.GroupBox1, True, "save_cancel")

        Me.InfoBindingSource.AllowNew = False

        major.show_hide_progress(2)

        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)

        Me.GroupBox1.Enabled = False

    End Sub

    Private Sub edit_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_butt.Click

        If Me.Cyvoro.info.Rows.Count = 0 Then

            MsgBox("کاربر گرامی:اطلاعاتی برای اصلاح وجود ندارد")

            Exit Sub
        End If

        major.butt_show_hide(Me.new_butt, True, Me.edit_butt, True, Me.delete_butt, True, Me.save_butt, True, Me.cancel_butt, True, Me.GroupBox1, True, "new_edit")

        major.editbutt(Me.InfoBindingSource, Me.Cyvoro.info)

        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)

        ' Clearing the tag makes validator run its checks again.
        Me.delete_butt.Tag = ""

    End Sub

End Class
