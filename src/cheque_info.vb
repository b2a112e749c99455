''' <summary>
''' A form that fills the bank table when it opens and, on demand, hands the entered number, name
''' and account number to the temp writers before showing daste_cheque modally. F2 runs that same
''' handler and Escape closes the form. After the bank_info dialog closes, the load routine runs
''' again so the bank table is refilled.
''' </summary>
Public Class cheque_info
    Private Sub cheque_info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' F2 passes its KeyEventArgs as the EventArgs, so the handler cannot tell a key
                ' press from a click.
                Me.Button1_Click(sender, e)
            Case Keys.Up

            Case Keys.Down

            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the fill fails, msg shows the exception text and the form still opens.
            Me.Bank_infoTableAdapter.Fill(Me.Cyvoro.bank_info)
        Catch ex As System.Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Val reads leading digits only: "12a" gives 12, and empty text gives 0.
            public_objects.major.temp_int_write(Val(Me.NumTextBox.Text), public_objects.soft_title)
            public_objects.major.temp_string_write(Me.F_nameTextBox.Text, public_objects.soft_title)
            public_objects.major.temp_string1_write(Me.acc_num_tb.Text, public_objects.soft_title)
            If daste_cheque.Visible Then daste_cheque.Close() ' one open from the menu is closed first: ShowDialog refuses a shown form
            daste_cheque.ShowDialog()
            ' Disposing the default instance means the next use of daste_cheque gets a fresh form.
            daste_cheque.Dispose()
        Catch ex As System.Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If bank_info.Visible Then bank_info.Close() ' one open from the menu is closed first: ShowDialog refuses a shown form
        bank_info.ShowDialog()
        Me.me_Load(sender, e)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1003\p2p_3_2_daste_cheque_register.wmv"))
    End Sub
End Class
