''' <summary>
''' Maintains a list of groups in the Cyvoro.group_register table through
''' Group_registerTableAdapter, with a binding source showing the rows. Adding and deleting each run
''' an adapter query and then refill the table, so the grid shows what is stored. Keyboard shortcuts
''' call the same handlers as the buttons, and Enter closes the form with an OK result.
''' </summary>
Public Class vahed_archive

    Private Sub dell_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' With nothing selected, for example when the table is empty, there is no row to delete.
        If Group_registerBindingSource.Current Is Nothing Then Exit Sub
        Dim current As DataRowView = CType(Group_registerBindingSource.Current, DataRowView)
        Dim num As Integer = current(0)
        Dim name_group As String = current(1)

        Dim q As Integer = MsgBox("آیا مطمئن هستید میخواهید گروه انتخاب شده را حذف نمایید؟", MsgBoxStyle.YesNo, "")
        If q = vbYes Then
            ' Column 0 of the current row holds the group number, which is the delete key; the
            ' refill then reloads the grid.
            Me.Group_registerTableAdapter.DeleteQuery(num)
            Me.Group_registerTableAdapter.Fill(Me.Cyvoro.group_register)
        End If

    End Sub

    Private Sub vahed_archive_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F2 adds, F4 deletes, Up and Down move focus into the grid, Enter confirms and Escape
        ' closes.
        Select Case e.KeyCode
            Case Keys.F2
                Button1_Click(sender, e)
            Case Keys.F4
                dell_Button_Click(sender, e)
            Case Keys.Up
                DataGridView2.Select()
                DataGridView2.Focus()
            Case Keys.Enter
                Button2_Click(sender, e)
            Case Keys.Down
                DataGridView2.Select()
                DataGridView2.Focus()
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub vahed_archive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.Group_registerTableAdapter.Fill(Me.Cyvoro.group_register)
            vahed_box.Focus()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If vahed_box.Text = "" Then
                MsgBox("لطفا نام گروه را وارد نمایید")
                Exit Sub
            End If

            ' A null maximum, as from an empty table, becomes 0, so the first group gets number 1;
            ' with a maximum of 7 the new group gets 8.
            Dim m As Integer = Group_registerTableAdapter.max_num().GetValueOrDefault()

            Group_registerTableAdapter.InsertQuery(m + 1, vahed_box.Text)
            Group_registerTableAdapter.Fill(Cyvoro.group_register)
            vahed_box.ResetText()

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
