' Lists the cheques of one bank by filling bank_cheque with rows for the bank code the caller
' places in the form's Tag, with a progress indicator around the fill; Enter closes the dialog
' with OK and Escape with Cancel.
Imports zaltatra.public_objects
Public Class rep_daste_cheque_list

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
        Catch ex As Exception
        End Try

    End Sub

    Private Sub daste_cheque_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Setting DialogResult on a modal form closes it and hands the result back to the
                ' caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case Keys.Escape
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Select
    End Sub

    Private Sub DataGridView4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing Enter stops the grid moving to the next row.
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        major.show_hide_progress(1)
        ' Tag must be set before the form loads, because it supplies the bank code.
        Bank_chequeTableAdapter.FillBy_bank_code(cyvoro2.bank_cheque, major.dt_compute_to_double(Me.Tag))

        major.show_hide_progress(2)
    End Sub
End Class
