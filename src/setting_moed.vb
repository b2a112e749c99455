' The due-date alarm settings of today_moed_show: how many days before a cheque's due date it is listed.
Public Class setting_moed

    Private Sub setting_moed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumericUpDown1.Value = CInt(Val(public_objects.major.form_stt_reader(Me.Name, NumericUpDown1.Name, "3", "forms_stt.mdf")))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        public_objects.major.form_stt_saver(Me.Name, NumericUpDown1.Name, NumericUpDown1.Value.ToString, "forms_stt.mdf")
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
