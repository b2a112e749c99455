''' <summary>
''' A bank selection dialog for the rep_daste_check form: it fills Cyvoro2.bank_info on load, and on
''' Enter or Button1 copies the bank name, branch and account number labels into
''' rep_daste_check.bank_name_tb and the bank code into its Bank_codeTextBox. On every close it then
''' enables Button5 on that form and copies the code into the button's Tag, but only when that code
''' is positive.
''' </summary>
Public Class rep_bank_list_select

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Val gives 0 for empty or non-numeric text, so closing without a pick leaves Button5
            ' disabled.
            If Val(rep_daste_check.Bank_codeTextBox.Text) > 0 Then
                rep_daste_check.Button5.Enabled = True
                rep_daste_check.Button5.Tag = rep_daste_check.Bank_codeTextBox.Text
            Else
                rep_daste_check.Button5.Enabled = False

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bank_info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                enterButton1_Click(sender, e)

            Case Keys.Escape
                Me.Close()
        End Select

    End Sub

    Private Sub DataGridView4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4.KeyDown
        ' Marking Enter as handled stops the grid moving to the next row, so the highlighted row
        ' stays the one picked.
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub


    Private Sub bank_info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Bank_infoTableAdapter.Fill(Me.Cyvoro2.bank_info)
        Catch ex As Exception
            ' If the fill fails, the error text is shown and the list stays empty.
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub closeButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub enterButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The three parts are joined with hyphens, so "Bank", "Main" and "123" become
        ' "Bank-Main-123".
        rep_daste_check.bank_name_tb.Text = bank_nameLabel1.Text & "-" & shobehLabel1.Text & "-" & acc_numLabel1.Text
        rep_daste_check.Bank_codeTextBox.Text = bank_codeLabel1.Text
        ' The values are written before Close, so the closing check sees the new bank code.
        Me.Close()
    End Sub

    Private Sub DataGridView4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick

    End Sub
End Class
