' The banks, cash boxes, expense and income groups jobs, through the screens as main's menu opens them.
Public Class banks_tests

    ' Clicks main's menu item with this caption and gives back the screen it opened.
    Private Function open_screen(ByVal m As main, ByVal caption As String) As Form
        Dim item As ToolStripMenuItem = m.banks_menu.DropDownItems.OfType(Of ToolStripMenuItem)().Single(Function(i) i.Text = caption)
        item.PerformClick()
        Application.DoEvents()
        Return m.ActiveMdiChild
    End Function

    <Fact>
    Public Sub an_expense_group_added_lists_in_the_expense_list_filter()
        ui.fresh_db("main")
        public_objects.khjhhjfz = "12" ' what a passed master.hle leaves: group definition is in the edition
        Dim m As main = zaltatra.My.MyProject.Forms.main
        m.Show()
        Try
            Dim groups As hazineh_moeen = open_screen(m, "تعریف  گروه هزینه ها ")
            groups.vahed_box.Text = "اجاره محل"
            groups.Button1.PerformClick()
            Assert.Equal(1, groups.Cyvoro.hazineh_moeen.Rows.Count)
            groups.Close()

            Dim list As hazineh_print = open_screen(m, "چاپ لیست هزینه ها")
            Dim names As List(Of String) = list.ComboBox1.Items.Cast(Of Object)().Select(Function(o) list.ComboBox1.GetItemText(o)).ToList()
            Assert.Contains("اجاره محل", names)
            list.Close()
        Finally
            public_objects.khjhhjfz = ""
            m.Close()
            ui.fresh_db("main")
        End Try
    End Sub
End Class
