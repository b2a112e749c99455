' The date-range dialog: the user types the range in the two masked boxes; on OK the labels date_from and date_to
' (read by the callers through Controls("date_from") / Controls("date_to")) take the dates as yyyy/mm/dd.
Public Class dc

    Private Sub dc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs once for the default instance, so later openings keep the last range typed.
        MaskedTextBox1.Text = public_objects.major.current_date_read(public_objects.soft_title)
        MaskedTextBox2.Text = MaskedTextBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        date_from.Text = MaskedTextBox1.Text
        date_to.Text = MaskedTextBox2.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
