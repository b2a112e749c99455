''' <summary>
''' Manages the cheque books of one bank, whose code is read through temp_int_read, together with
''' one dase_check_list row per leaf of each book. Load fills bank_cheque for that bank code. The
''' new, edit and delete handlers prepare the bound row and the button state, and save_button_Click
''' does the writes shown here. On a delete, save checks the bank's leaves against check_st_list and
''' then removes the book's leaves; otherwise it inserts leaf rows for the range in from_tb and
''' to_tb. Only then does save write bank_cheque. deleted_num and ds_failed carry the chosen book
''' and the outcome of those steps from one handler to the next.
''' </summary>
Public Class daste_cheque
    ''' <summary>
    ''' The book number chosen for deletion. It is set in delete_button_Click and read at save time
    ''' by sodoor_check_checker and ds_deleter.
    ''' </summary>
    Dim deleted_num As Integer = 0
    ''' <summary>
    ''' Set by ds_creator or ds_deleter when their database step throws, so that save_button_Click
    ''' stops before it writes bank_cheque.
    ''' </summary>
    Dim ds_failed As Boolean = False
#Region " Formclosingstate "
    Private Sub daste_cheque_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form closes whatever its boxes hold: Mono cancels the close when a box can't write its value (the empty
        ' number boxes of a new book), and the form disposed below would then leave the forms behind the dialog disabled.
        e.Cancel = False
        Try
            If Not Modal Then Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region " Key_down "
    Private Sub daste_cheque_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' Each function key runs its handler only while that button is enabled, so the
                ' keyboard obeys the same state as the mouse.
                If new_button.Enabled Then new_button_Click(sender, e)
            Case Keys.F3
                If edit_button.Enabled Then edit_button_Click(sender, e)
            Case Keys.F4
                If delete_button.Enabled Then delete_button_Click(sender, e)
            Case Keys.F5
                If save_button.Enabled Then save_button_Click(sender, e)
            Case Keys.F6
                If cancel_button.Enabled Then cancel_button_Click(sender, e)
            ' Up and Down do nothing here and go straight to the foco call below.
            Case Keys.Up
            Case Keys.Down
            Case Keys.Escape
                Me.Close()
        End Select
        ' Runs after every key, including the ones that match no case, and passes Panel3, the
        ' active control and two background colours.
        public_objects.major.foco(e, Panel3, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub
#End Region
#Region " me_Load "
    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads only the cheque books whose bank code comes from temp_int_read. The new handler
        ' puts the same code into bank_code_tb.
        Bank_chequeTableAdapter.FillBy_bank_code(Me.Cyvoro2.bank_cheque, Val(public_objects.major.temp_int_read(public_objects.soft_title)))
            public_objects.major.show_hide_progress(1)
            Try
                public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel")
                public_objects.major.cancelbutt(Bank_chequeBindingSource, Me.Cyvoro2.bank_cheque)
                ' Clearing Tag leaves save_button_Click on its insert path until a delete is
                ' confirmed.
                delete_button.Tag = ""
            Catch ex As Exception
                public_objects.major.msg(ex.ToString)
                Me.Cyvoro2.bank_cheque.RejectChanges()
                public_objects.major.show_hide_progress(2)
            End Try
            public_objects.major.show_hide_progress(2)
    End Sub
#End Region
#Region " new_Button_Click "
    Private Sub new_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_button.Click
        ' Reads the current maximum book number from the database. newbutt receives it together
        ' with the constant 1001 and num_textbox.
        Dim max_num As Integer = public_objects.major.DT_compute_to_double(Me.Bank_chequeTableAdapter.max_num)
        public_objects.major.newbutt(Bank_chequeBindingSource, Cyvoro2.bank_cheque, num_textbox, max_num, 1001)
        public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "new_edit")
            ' The bank fields of a new book are copied from the same temp reads that chose the
            ' rows at load, so the new row matches the rows shown.
            bank_code_tb.Text = Val(public_objects.major.temp_int_read(public_objects.soft_title))
            bank_name_tb.Text = public_objects.major.temp_string_read(public_objects.soft_title)
            acc_num_tb.Text = public_objects.major.temp_string1_read(public_objects.soft_title)
            from_tb.Focus()
    End Sub
#End Region
#Region " edit_button_Click "
    Private Sub edit_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_button.Click
        Try
            ' An empty table stops here, before the buttons are switched into edit mode.
            If Me.Cyvoro2.bank_cheque.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception

        End Try
        public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "new_edit")
        public_objects.major.editbutt(Bank_chequeBindingSource, Me.Cyvoro2.bank_cheque)
    End Sub
#End Region
#Region " delete_button_Click "
    Private Sub delete_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_button.Click
        If Me.Cyvoro2.bank_cheque.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            ' Captured while num_textbox still shows the chosen book. The actual removal happens
            ' later, when save runs.
            deleted_num = Val(num_textbox.Text)
            public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "new_edit")
            ' delete_button is passed to deletebutt, and save_button_Click checks its Tag for
            ' "del" to choose the delete path.
            public_objects.major.deletebutt(Bank_chequeBindingSource, Cyvoro2.bank_cheque, delete_button)
            ' Locks the input panel so the pending delete can't be mixed with edits before save or
            ' cancel.
            Panel3.Enabled = False
        End If
    End Sub
    Sub ds_creator()
        public_objects.major.show_hide_progress(1, "در حال ایجاد دسته چک ها")
        ds_failed = False
        Try
            ' Val returns 0 for blank or non-numeric text. Save rejects such a range before it
            ' calls this method.
            Dim from_paper As Integer = Val(from_tb.Text)
            Dim to_paper As Integer = Val(to_tb.Text)
            ' Each number in the range becomes one leaf. For example, 101 to 110 gives ten passes,
            ' and a range whose start is above its end gives none.
            For i As Integer = from_paper To to_paper
                Dim dtc As Integer
                dtc = Me.Dase_check_listTableAdapter.count_dc_pn(i, Val(num_textbox.Text))
                ' A leaf that already exists for this book is skipped, so saving again after an
                ' edit inserts only the numbers that are missing.
                If dtc > 0 Then

                Else
                    ' The new id is the database maximum plus one, reread on each pass so that
                    ' every insert gets the next number.
                    Dim x As Integer = public_objects.major.DT_compute_to_double(Me.Dase_check_listTableAdapter.max_num)

                    Me.Dase_check_listTableAdapter.Insert(x + 1, Val(bank_code_tb.Text), bank_name_tb.Text, acc_num_tb.Text, Val(num_textbox.Text), i)
                End If
                ' Keeps the form and the progress display responding while up to 200 inserts run.
                Application.DoEvents()
            Next
        Catch ex As Exception
            ds_failed = True
            public_objects.major.msg(ex.ToString)
            public_objects.major.show_hide_progress(2, "در حال ایجاد دسته چک ها")
        End Try
        public_objects.major.show_hide_progress(2, "در حال ایجاد دسته چک ها")
    End Sub
    Sub ds_deleter()
        public_objects.major.show_hide_progress(1, "در حال حذف دسته چک ها")
        ds_failed = False
        Try
            ' Removes the leaf rows that DeleteQuery matches for the remembered book number.
            ' bank_cheque itself is written later in save_button_Click.
            Me.Dase_check_listTableAdapter.DeleteQuery(deleted_num)
        Catch ex As Exception
            ds_failed = True
            public_objects.major.msg(ex.ToString)
            public_objects.major.show_hide_progress(2, "در حال حذف دسته چک ها")
        End Try
        public_objects.major.show_hide_progress(2, "در حال حذف دسته چک ها")
    End Sub
    Function sodoor_check_checker() As Boolean
        Dim bank_code As Integer
        Dim ch_st_listTableAdapter As New zaltatra.cyvoro2TableAdapters.check_st_listTableAdapter
        Try
            bank_code = Val(public_objects.major.temp_int_read(public_objects.soft_title))
            ' Fills dase_check_list with the leaves of every book of this bank, not only the book
            ' being deleted.
            Me.Dase_check_listTableAdapter.FillBy_bank_code(Me.Cyvoro2.dase_check_list, bank_code)
            Dim paper_num As Integer
            Dim count_bc_st_pn As Integer
            public_objects.major.show_hide_progress(1, "در حال بررسی حذف دسته چک")
            For i As Integer = 0 To Cyvoro2.dase_check_list.Rows.Count - 1
                paper_num = public_objects.major.DT_compute_to_double(Cyvoro2.dase_check_list.Rows(i).Item("paper_num"))
                ' Counts check_st_list rows for the deleted book, the bank and this leaf number,
                ' using a fixed status string. Any count above zero returns False and blocks the
                ' delete.
                count_bc_st_pn = ch_st_listTableAdapter.count_bc_st_pn(deleted_num, bank_code, paper_num, "صادر نشده")
                If count_bc_st_pn > 0 Then
                    public_objects.major.show_hide_progress(2, "در حال بررسی حذف دسته چک")
                    Return False
                End If
            Next
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال بررسی حذف دسته چک")
            Return False
        End Try
        public_objects.major.show_hide_progress(2, "در حال بررسی حذف دسته چک")
        Return True
    End Function
#End Region
#Region " save_button_click "
    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        ' On the delete path, the leaf rows are checked and removed before bank_cheque is updated
        ' below.
        If delete_button.Tag = "del" Then
            If sodoor_check_checker() Then
                ds_deleter()
                If ds_failed Then Exit Sub
            Else
                MsgBox("کاربر گرامی: برای این دسته چک در حال حاضر چک صادر شده است" + vbNewLine + "نمی توانید آنرا حذف نمایید", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            
        Else
            ' Zero means a box is empty or not a number.
            If Val(from_tb.Text.ToString) = 0 Or Val(to_tb.Text.ToString) = 0 Then
                MsgBox("کاربر گرامی :شماره برگه ها مشخص نشده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' paper_count_tb is filled by the TextChanged handlers. A count of zero or less means
            ' the range runs backwards.
            If Val(paper_count_tb.Text) <= 0 Then
                MsgBox("کاربر گرامی :شماره برگه ها اشتباه مشخص شده است", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' Caps a book at 200 leaves, which also caps the insert loop in ds_creator.
            If Val(paper_count_tb.Text) > 200 Then
                MsgBox("کاربر گرامی :تعداد برگه ها نباید بیشتر از 200 عدد باشد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ds_creator()
            If ds_failed Then Exit Sub
        End If
        
        public_objects.major.show_hide_progress(1)
        Try
            If Bank_chequeBindingSource.AllowNew Then
                Bank_chequeBindingSource.EndEdit()
                ' GetChanges is Nothing when no row was added, changed or deleted. In that case
                ' the edit is rolled back and the write is skipped.
                If Not Me.Cyvoro2.bank_cheque.GetChanges Is Nothing Then
                    Me.Bank_chequeTableAdapter.Update(Me.Cyvoro2.bank_cheque)
                    Me.Cyvoro2.bank_cheque.AcceptChanges()
                Else
                    Me.Cyvoro2.bank_cheque.RejectChanges()
                    MessageBox.Show("کاربر گرامی:تغییراتی در اطلاعات داده نشده است تا آنها را ذخیره نماییم")
                    ' Jumps past the catch to the shared tail, which restores the buttons and
                    ' hides the progress display.
                    GoTo 100
                End If
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
100:    public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel")
        Bank_chequeBindingSource.AllowNew = False
        public_objects.major.show_hide_progress(2)
    End Sub
#End Region
#Region " cancel_button_Click "
    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        public_objects.major.butt_show_hide(new_button, True, edit_button, True, delete_button, True, save_button, True, cancel_button, True, Panel3, True, "save_cancel")
        ' cancelbutt is the same call that load uses to set the form's starting state.
        public_objects.major.cancelbutt(Bank_chequeBindingSource, Cyvoro2.bank_cheque)
    End Sub
#End Region

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles from_tb.TextChanged
        Try
            ' The count includes both ends. For example, from 101 to 150 gives 150 − 101 + 1 = 50.
            paper_count_tb.Text = Val(to_tb.Text) - Val(from_tb.Text) + 1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same formula as the from_tb handler, so the count follows whichever box changes.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles to_tb.TextChanged
        Try
            paper_count_tb.Text = Val(to_tb.Text) - Val(from_tb.Text) + 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The book number is passed in the Tag of the default daste_cheque_paper_list instance
        ' before that form is shown.
        daste_cheque_paper_list.Tag = num_textbox.Text
        daste_cheque_paper_list.Show()
        daste_cheque_paper_list.BringToFront()
    End Sub
End Class
