''' <summary>
''' Edits the vam rows whose num matches the number shown in vam_list_tasvieh.NumLabel1, then saves
''' them on F5 or Button1, or cancels on Escape or Button2, with both keys routed to the button
''' handlers.
''' </summary>
Public Class vam_status_change

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                escButton2_Click(sender, e)
            Case Keys.F5
                f5Button1_Click(sender, e)
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Val reads leading digits, so "12a" filters num 12 and non-numeric text filters num 0.
        Me.VamTableAdapter.FillBy_num(Me.Cyvoro.vam, CInt(Val(vam_list_tasvieh.NumLabel1.Text)))
        ' Under Mono, Validate and EndEdit below take no field's value: major's write mode takes each change.
        major.editbutt(Me.VamBindingSource, Me.Cyvoro.vam)
        major.butt_show_hide(Nothing, False, Nothing, False, Nothing, False, Nothing, False, Nothing, False, Me, False, "new_edit")
    End Sub

    Private Sub f5Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            Me.Validate()
            Me.VamBindingSource.EndEdit()
            Me.VamTableAdapter.Update(Me.Cyvoro.vam)
            sd.ShowDialog()
        Catch lk As Exception
            major.msg(lk.ToString)
            ' On any error the dialog stays open with no result, so the user can retry.
            Exit Sub
        End Try

        ' Reached only after a successful save; setting DialogResult closes the modal form.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub escButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub


    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.take_date_tb.Text = major.current_date_read("olampus")
    End Sub
End Class
