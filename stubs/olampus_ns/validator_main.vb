' Replacement for olampus_ns.validator_main of the maker's library (can't be had): the editor of the field rules of a
' form. Its Tag is "table@key". It lists the table's columns (read with "SELECT * FROM table LIMIT 0" from
' <program folder>/data/base/main.mdf through ODBC, driver SQLite3) and lets the user tick the required ones; Save
' writes them to <program folder>/data/validator.ini, section = key, "<column>=True" for each required column (a
' column no longer required is set to False), where major.alarm_star_adder reads them.

Namespace olampus_ns
    Public Class validator_main
        Inherits Form

        Public table_name As String = ""
        Public key As String = ""

        Public columns_list As New CheckedListBox
        Public save_button As New Button
        Public cancel_button_ As New Button

        Public Sub New()
            Text = "فیلدهای اجباری"
            RightToLeft = RightToLeft.Yes
            RightToLeftLayout = True
            StartPosition = FormStartPosition.CenterParent
            Size = New Size(360, 460)
            columns_list.Dock = DockStyle.Fill
            columns_list.CheckOnClick = True
            columns_list.RightToLeft = RightToLeft.No
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40}
            save_button.Text = "ذخیره"
            cancel_button_.Text = "انصراف"
            cancel_button_.DialogResult = DialogResult.Cancel
            buttons.Controls.Add(save_button)
            buttons.Controls.Add(cancel_button_)
            Controls.Add(columns_list)
            Controls.Add(buttons)
            CancelButton = cancel_button_
            AddHandler save_button.Click, AddressOf save_button_Click
        End Sub

        Private Function ini() As ini_reader.IniReader
            Return New ini_reader.IniReader(data_path("validator.ini"))
        End Function

        Private Sub validator_main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            Dim f As String() = tag_fields(Tag)
            table_name = tag_field(f, 0)
            key = tag_field(f, 1)
            Text = "فیلدهای اجباری: " & table_name
            columns_list.Items.Clear()
            If table_name = "" Then Return
            Using con As New OdbcConnection("Driver=SQLite3;Database=" & data_path("base", "main.mdf") & ";")
                con.Open()
                Using cmd As New OdbcCommand("SELECT * FROM [" & table_name.Replace("]", "") & "] LIMIT 0", con)
                    Using r As OdbcDataReader = cmd.ExecuteReader()
                        For i As Integer = 0 To r.FieldCount - 1
                            Dim column As String = r.GetName(i)
                            columns_list.Items.Add(column, ini().Read(key, column, "") = "True")
                        Next
                    End Using
                End Using
            End Using
        End Sub

        Private Sub save_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim rules As ini_reader.IniReader = ini()
            For i As Integer = 0 To columns_list.Items.Count - 1
                Dim column As String = CStr(columns_list.Items(i))
                If columns_list.GetItemChecked(i) Then
                    rules.Write(key, column, "True")
                ElseIf rules.Read(key, column, "") = "True" Then
                    rules.Write(key, column, "False")
                End If
            Next
            DialogResult = DialogResult.OK
            Close()
        End Sub
    End Class
End Namespace
