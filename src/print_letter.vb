''' <summary>
''' Lets a form print a letter and open a settings dialog, from either its buttons or the F2, F3 and
''' Escape keys, which reuse the same handlers and report any error through major.msg.
''' </summary>
Public Class print_letter
    Private Sub f2SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        ' Argument 1 turns the progress display on and 2 turns it off; the exception is caught, so
        ' the progress is turned off on both success and failure.
        major.show_hide_progress(1)
        Try
            major.print_letter_sub(info_print.girandeh_name.Text, info_print.girandeh_add.Text, info_print.girandeh_tel.Text, info_print.desc_tb.Text)
        Catch ex As Exception
            major.msg(ex.Message)
        End Try
        major.show_hide_progress(2)
    End Sub
    Private Sub f3SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        Try
            ' A new modal settings form is made on each press.
            Dim frm As New olampus_ns.setting
            frm.ShowDialog()
        Catch ex As Exception
            major.msg(ex.Message)
        End Try
    End Sub
    Private Sub print_selection_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' The key arguments are passed on as the EventArgs that the button handlers
                ' expect.
                f2SimpleButton8_Click(sender, e)
            Case Keys.F3
                f3SimpleButton7_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
End Class
