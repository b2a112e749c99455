' Adds an item to a combo box of a form. Tag is "combo@form". The items are kept in data\base\combo_info.mdf
' (section = form name, keys <combo>_item_count and <combo>_item_<k>), where the combo readers read them.
Public Class combo_item_adder

    Private Function ini() As olampus_ns.ini_reader.IniReader
        Return New olampus_ns.ini_reader.IniReader(public_objects.major.pathh("\data\base\combo_info.mdf"))
    End Function

    Private Sub combo_item_adder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim parts() As String = Me.Tag.ToString.Split("@"c)
        ListBox1.Items.Clear()
        Dim count As String = ini().Read(parts(1), parts(0) & "_item_count", "")
        If count = "" Then
            ' Nothing saved yet for this combo: its list starts from the items the open form shows.
            Dim f As Form = Application.OpenForms(parts(1))
            If f IsNot Nothing Then
                For Each c As Control In f.Controls.Find(parts(0), True)
                    For Each item As Object In CType(c, ComboBox).Items
                        ListBox1.Items.Add(item.ToString)
                    Next
                Next
            End If
        Else
            For k As Integer = 0 To CInt(Val(count)) - 1
                ListBox1.Items.Add(ini().Read(parts(1), parts(0) & "_item_" & k.ToString, ""))
            Next
        End If
        TextBox1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text.Trim = "" Then Exit Sub
        Dim parts() As String = Me.Tag.ToString.Split("@"c)
        ListBox1.Items.Add(TextBox1.Text.Trim)
        Dim file As olampus_ns.ini_reader.IniReader = ini()
        file.Write(parts(1), parts(0) & "_item_count", ListBox1.Items.Count.ToString)
        For k As Integer = 0 To ListBox1.Items.Count - 1
            file.Write(parts(1), parts(0) & "_item_" & k.ToString, ListBox1.Items(k).ToString)
        Next
        TextBox1.Clear()
        TextBox1.Focus()
    End Sub
End Class
