''' <summary>
''' Lets the user pick a group register row from a grid and reports the choice through the dialog
''' result. Load fills the data and restores the row position kept in group_replacee's Tag, and the
''' keyboard handler either commits the row with OK or cancels.
''' </summary>
Public Class group_select_old
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As  _
    System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        major.show_hide_progress(1)
        Try
            Me.group_registerTableAdapter.Fill(Me.Cyvoro.group_register)
            Me.DataGridView1.Focus()
            ' Val reads the Tag's leading number, so a Tag of "3" selects the fourth row.
            Me.group_registerBindingSource.Position = Val(group_replacee.Tag)

        Catch ex As Exception
            ' A failed fill shows only the message and still runs the closing progress call below.
            MessageBox.Show(ex.Message)
        End Try

        major.show_hide_progress(2)
    End Sub
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.Up
                Me.DataGridView1.Select()
                Me.DataGridView1.Focus()
            Case Keys.Down
                Me.DataGridView1.Select()
                Me.DataGridView1.Focus()

            Case Keys.Enter

                ' EndEdit commits any pending cell edit before OK is returned.
                Me.group_registerBindingSource.EndEdit()
                Me.DialogResult = Windows.Forms.DialogResult.OK


            Case Keys.Escape

                ' Cancel is set before Close so that closing reports a cancelled dialog.
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
        End Select

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
End Class
