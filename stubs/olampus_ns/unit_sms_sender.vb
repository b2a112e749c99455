' Replacement for olampus_ns.unit_sms_sender of the maker's library (can't be had): sends one SMS. Its Tag, when
' set, is "mobile@text" (the text may hold line breaks); both show in boxes the user may change, and Send hands the
' message to the SMS gateway (olampus_ns.sms_gateway). Callers Show it (not modal) and BringToFront.
Namespace olampus_ns
    Public Class unit_sms_sender
        Inherits Form

        Public mobile_box As New TextBox
        Public text_box As New TextBox
        Public send_button As New Button
        Public close_button As New Button

        Public Sub New()
            Text = "ارسال پیامک"
            RightToLeft = RightToLeft.Yes
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(420, 300)
            Dim mobile_label As New Label With {.Text = "شماره موبایل:", .Location = New Point(300, 15), .AutoSize = True}
            mobile_box.Location = New Point(20, 12)
            mobile_box.Width = 270
            mobile_box.RightToLeft = RightToLeft.No
            Dim text_label As New Label With {.Text = "متن پیام:", .Location = New Point(300, 48), .AutoSize = True}
            text_box.Multiline = True
            text_box.ScrollBars = ScrollBars.Vertical
            text_box.Location = New Point(20, 45)
            text_box.Size = New Size(270, 160)
            send_button.Text = "ارسال"
            send_button.Location = New Point(215, 220)
            close_button.Text = "بستن"
            close_button.Location = New Point(120, 220)
            Controls.AddRange(New Control() {mobile_label, mobile_box, text_label, text_box, send_button, close_button})
            AddHandler send_button.Click, AddressOf send_button_Click
            AddHandler close_button.Click, Sub() Close()
        End Sub

        Private Sub unit_sms_sender_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            If Tag Is Nothing Then Return
            Dim f As String() = CStr(Tag).Split(New Char() {"@"c}, 2)
            mobile_box.Text = f(0)
            If f.Length > 1 Then text_box.Text = f(1).Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        End Sub

        Private Sub send_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            If mobile_box.Text.Trim() = "" Then
                MessageBox.Show("کاربر گرامی: شماره موبایل وارد نشده است", Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
                Return
            End If
            sms_gateway.send(mobile_box.Text.Trim(), text_box.Text)
            MessageBox.Show("پیامک ارسال شد", Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
            Close()
        End Sub
    End Class
End Namespace
