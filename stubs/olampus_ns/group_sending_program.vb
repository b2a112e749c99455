' Replacement for olampus_ns.group_sending_program of the maker's library (can't be had): sends one SMS to each
' member of the list that major.sms_xml_saver wrote (DataTable "sms_list" in <program folder>/data/sms/sms_list.xml).
' Its Tag is the caption of the sending. The message box shows the list's text (the callers hand each row the same),
' for the user to write the message into; Send hands each row's mobile and the box's text to the SMS gateway
' (olampus_ns.sms_gateway), one call a row with a mobile number, and shows how many were sent.
Namespace olampus_ns
    Public Class group_sending_program
        Inherits Form

        Public list As New DataTable("sms_list")
        Public sent_count As Integer = 0

        Public caption_label As New Label
        Public grid As New DataGridView
        Public text_box As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Bottom, .Height = 80}
        Public result_label As New Label
        Public send_button As New Button
        Public close_button As New Button

        Public Sub New()
            Text = "ارسال گروهی پیامک"
            RightToLeft = RightToLeft.Yes
            RightToLeftLayout = True
            StartPosition = FormStartPosition.CenterParent
            Size = New Size(720, 480)
            caption_label.Dock = DockStyle.Top
            caption_label.Height = 30
            caption_label.TextAlign = ContentAlignment.MiddleCenter
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40}
            send_button.Text = "ارسال"
            close_button.Text = "بستن"
            close_button.DialogResult = DialogResult.Cancel
            result_label.AutoSize = True
            result_label.Margin = New Padding(12, 10, 3, 3)
            buttons.Controls.AddRange(New Control() {send_button, close_button, result_label})
            Controls.Add(grid)
            Controls.Add(caption_label)
            Controls.Add(text_box)
            Controls.Add(buttons)
            CancelButton = close_button
            AddHandler send_button.Click, AddressOf send_button_Click
        End Sub

        Private Sub group_sending_program_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            If Tag IsNot Nothing Then caption_label.Text = CStr(Tag)
            Dim file As String = data_path("sms", "sms_list.xml")
            list = New DataTable("sms_list")
            If IO.File.Exists(file) Then list.ReadXml(file)
            grid.DataSource = list
            result_label.Text = "تعداد: " & list.Rows.Count
            If list.Rows.Count > 0 AndAlso list.Columns.Contains("text") Then text_box.Text = list.Rows(0)("text").ToString().Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        End Sub

        Private Sub send_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            sent_count = 0
            For Each r As DataRow In list.Rows
                Dim mobile As String = If(list.Columns.Contains("mobile"), r("mobile").ToString().Trim(), "")
                If mobile = "" Then Continue For
                sms_gateway.send(mobile, text_box.Text)
                sent_count += 1
            Next
            result_label.Text = sent_count & " پیامک از " & list.Rows.Count & " ارسال شد"
            send_button.Enabled = False
        End Sub
    End Class
End Namespace
