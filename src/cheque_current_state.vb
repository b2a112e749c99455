' Setting a cheque's state: Tag holds the cheque number, the state chosen is stored in its info row and left in st
' when the dialog closes.
Public Class cheque_current_state
    Public st As String = ""

    Private Sub cheque_current_state_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        num_Label.Text = Convert.ToString(Me.Tag)
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub cheque_current_state_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        st = ComboBox1.Text
        major.run_sql("UPDATE info SET statuss = ? WHERE num = ?", My.Settings.info_PRConnectionString, st, Val(num_Label.Text))
    End Sub
End Class
