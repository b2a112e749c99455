Public Class start_tests

    <Fact>
    Public Sub start_refuses_without_the_dongle_and_shows_sf_with_the_error_code()
        Dim code As String = Nothing
        Dim passed As Boolean = True
        ui.answering(Of sf)(Sub(f) code = f.err_code_Label2.Text, Sub() passed = New master().hle(1))
        Assert.False(passed)
        Assert.Equal("3", code)
        Assert.Equal("", public_objects.khjhhjfz)
    End Sub

    <Fact>
    Public Sub main_opens_behind_the_check_with_what_the_screens_use()
        Dim m As New main()
        m.Show()
        Try
            Assert.True(m.IsMdiContainer)
            Dim child As New Form With {.Text = "desk", .MdiParent = m}
            child.Show()
            m.side_menu_vb(child, m.side_drop_menu)
            Assert.Equal(1, m.side_drop_menu.DropDownItems.Count)
            child.Close()
            Assert.Equal(0, m.side_drop_menu.DropDownItems.Count)
            m.selected_sandoq.Text = "صندوق 1"
            m.msg_panelPanel3.Hide()
        Finally
            m.Close()
        End Try
    End Sub
End Class
