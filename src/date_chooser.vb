''' <summary>
''' Dialog for entering a date range in two masked text boxes, which Enter accepts.
''' </summary>
Public Class date_chooser
    Private Sub date_chooser_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Setting DialogResult closes a modally shown form with OK.
                Me.DialogResult = Windows.Forms.DialogResult.OK
        End Select
    End Sub

    Private Sub date_chooser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ActiveControl = MaskedTextBox1
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box fills the range from a fixed start date to the current date read for
        ' soft_title. Unchecking it leaves both fields as they are.
        If CheckBox1.Checked Then
            MaskedTextBox1.Text = "1301/01/01"
            MaskedTextBox2.Text = public_objects.major.current_date_read(public_objects.soft_title)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub
End Class
