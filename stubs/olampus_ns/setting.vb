' Replacement for olampus_ns.setting of the maker's library (can't be had): the dialog for the fund's name and
' address. It reads and saves them in <program folder>/data/setting.ini, section "olampus", keys company_name and
' company_add, where major.company_name_read / company_add_read read them.
Namespace olampus_ns
    Public Class setting
        Inherits Form

        Public name_box As New TextBox
        Public address_box As New TextBox
        Public save_button As New Button
        Public cancel_button_ As New Button

        Public Sub New()
            Text = "مشخصات صندوق"
            RightToLeft = RightToLeft.Yes
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            Size = New Size(460, 190)
            Dim name_label As New Label With {.Text = "نام صندوق:", .Location = New Point(340, 18), .AutoSize = True}
            name_box.Location = New Point(20, 15)
            name_box.Width = 310
            Dim address_label As New Label With {.Text = "نشانی:", .Location = New Point(340, 53), .AutoSize = True}
            address_box.Location = New Point(20, 50)
            address_box.Width = 310
            save_button.Text = "ذخیره"
            save_button.Location = New Point(255, 100)
            cancel_button_.Text = "انصراف"
            cancel_button_.Location = New Point(160, 100)
            cancel_button_.DialogResult = DialogResult.Cancel
            Controls.AddRange(New Control() {name_label, name_box, address_label, address_box, save_button, cancel_button_})
            AcceptButton = save_button
            CancelButton = cancel_button_
            AddHandler save_button.Click, AddressOf save_button_Click
        End Sub

        Private Function ini() As ini_reader.IniReader
            Return New ini_reader.IniReader(data_path("setting.ini"))
        End Function

        Private Sub setting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            name_box.Text = ini().Read("olampus", "company_name", "")
            address_box.Text = ini().Read("olampus", "company_add", "")
        End Sub

        Private Sub save_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            ini().Write("olampus", "company_name", name_box.Text.Trim())
            ini().Write("olampus", "company_add", address_box.Text.Trim())
            DialogResult = DialogResult.OK
            Close()
        End Sub
    End Class
End Namespace
