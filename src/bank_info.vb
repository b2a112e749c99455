Public Class bank_info
    ''' <summary>
    ''' KeyPreview is on, so these keys reach the form even while a text box has focus.
    ''' </summary>
    Private Sub bank_info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1 'راهنما
            Case Keys.F2 'جدید
                If new_butt.Enabled = True Then Call new_butt_Click(sender, e)
            Case Keys.F4 'حذف
                If delete_butt.Enabled = True Then Call delete_butt_Click(sender, e)
            Case Keys.F5 'ذخیره
                If save_butt.Enabled = True Then Call save_butt_Click(sender, e)
            Case Keys.Up 'بالا و پایین
                If TabControl1.SelectedIndex = 0 Then
                    Bank_infoBindingSource.MovePrevious()
                End If
            Case Keys.Down
                If TabControl1.SelectedIndex = 0 Then
                    Bank_infoBindingSource.MoveNext()
                End If
            Case Keys.Enter 'تایید
                Call enterButton1_Click(sender, e)
            Case Keys.Escape 'انصراف
                Me.Close()
        End Select
    End Sub

    Private Sub bank_info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Load errors are reported to the user; the form then opens with empty grids.
            Me.Bank_infoTableAdapter.Fill(Me.Cyvoro2.bank_info)
        Catch ex As System.Exception
            Call public_objects.major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' An empty table gives no maximum, so max_numer becomes 0.
        Dim max_numer As Integer = Bank_infoTableAdapter.max_num().GetValueOrDefault()
        Call public_objects.major.newbutt(Me.Bank_infoBindingSource, Me.Cyvoro2.bank_info, Me.bank_codee, max_numer, 1001)
        Call public_objects.major.butt_show_hide_uni(Me.new_butt, True, Me.new_butt, True, Me.delete_butt, True, Me.save_butt, True, Me.save_butt, True, Me.main_panel, True, "new_edit")
        Me.bank_nameTextBox.Focus()
    End Sub

    Private Sub delete_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_butt.Click
        If Me.Cyvoro2.bank_info.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        Else
            Dim chekifcode As Integer = MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی")
            If chekifcode = MsgBoxResult.Yes Then
                Call public_objects.major.deletebutt_uni(Me.Bank_infoBindingSource, Me.Cyvoro2.bank_info, Me.delete_butt)
                Call public_objects.major.butt_show_hide_uni(Me.new_butt, True, Me.new_butt, True, Me.delete_butt, True, Me.save_butt, True, Me.save_butt, True, Me.main_panel, True, "new_edit")
            End If

        End If
    End Sub
    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click
        Call public_objects.major.show_hide_progress(1)
        Try
            ' Save acts only while AllowNew is True; it is set back to False below, so F5 alone
            ' does nothing more until it is enabled again.
            If Me.Bank_infoBindingSource.AllowNew = True Then
                ' EndEdit pushes the text box values into the current row first; otherwise
                ' GetChanges would not see the pending edit.
                Me.Bank_infoBindingSource.EndEdit()
                If Me.Cyvoro2.bank_info.GetChanges Is Nothing Then
                    Me.Cyvoro2.bank_info.RejectChanges()
                    MessageBox.Show("کاربر گرامی:به دلیل مشکل نامعلوم قادر به ذخیره اطلاعات نیستم.لطفا مجدادا تلاش نمایید")
                Else
                    Me.Bank_infoTableAdapter.Update(Me.Cyvoro2.bank_info)
                    ' Marking rows unchanged after Update keeps the next GetChanges from sending
                    ' the same rows again.
                    Me.Cyvoro2.bank_info.AcceptChanges()
                    save_dialoge.ShowDialog()
                End If
            End If
        Catch ex As System.Exception
            Call public_objects.major.msg(ex.ToString)
        End Try
        ' Runs after both success and failure, so the buttons always return to the saved state.
        Call public_objects.major.butt_show_hide_uni(Me.new_butt, True, Me.new_butt, True, Me.delete_butt, True, Me.save_butt, True, Me.save_butt, True, Me.main_panel, True, "save_cancel")
        Me.Bank_infoBindingSource.AllowNew = False
        Call public_objects.major.show_hide_progress(2)
    End Sub
    Private Sub closeButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click 'انصراف
        Me.Close()
    End Sub

    Private Sub enterButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Position indexes the table's Rows directly, so the grid's current row is read by
        ' position; Item(1) goes to the name box and Item(0) to the code box.
        If Me.Bank_infoBindingSource.Position < 0 Then Exit Sub
        info_print.bank_name_tb.Text = Me.Cyvoro2.bank_info.Rows(Me.Bank_infoBindingSource.Position).Item(1)
        ' Val turns the code text into a number, reading leading digits only, and gives 0 for text
        ' that does not start with a number.
        info_print.Bank_codeTextBox.Text = Val(Me.Cyvoro2.bank_info.Rows(Me.Bank_infoBindingSource.Position).Item(0).ToString)
        Me.Close()
    End Sub
End Class
