''' <summary>
''' Gathers a date range and a choice of either every sandoq row or the one selected in ComboBox1,
''' which is filled from the sandoq table when the form loads. F9 and Button2 both pass these
''' choices with the traznameh_dt table to sandoq_asnad_count. CheckBox1 can fix the range to
''' everything up to today, and Escape closes the form.
''' </summary>
Public Class sandoq_asnad_list

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' This fills the combo's list; a load error is shown to the user and leaves the list empty.
            Me.SandoqTableAdapter.Fill(Me.Cyvoro.sandoq)

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown


        Select Case e.KeyCode
            Case Keys.F9
                ' F9 reuses the Button2 handler, passing its KeyEventArgs as the EventArgs.
                f9Button2_Click(sender, e)

            Case Keys.Escape
                Me.Close()

        End Select
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Sets both ends to today, giving a one-day range.
        from_date.Text = major.current_date_read(soft_title)
        to_date.Text = major.current_date_read(soft_title)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then

            ' Checked fixes the range to 1301/01/01 through today and locks the date inputs;
            ' unchecking resets both dates to 1300/00/00 and unlocks them.
            from_date.Text = "1301/01/01"
            to_date.Text = major.current_date_read("olampus")
            from_date.Enabled = False
            to_date.Enabled = False
            Button4.Enabled = False

        Else

            from_date.Text = "1300/00/00"
            to_date.Text = "1300/00/00"
            from_date.Enabled = True
            to_date.Enabled = True
            Button4.Enabled = True

        End If

    End Sub

    Private Sub f9Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Val gives 0 for an empty or non-numeric SelectedValue, so CInt never fails here.
        sandoq_asnad_count(from_date.Text, to_date.Text, CInt(Val(ComboBox1.SelectedValue)), all_sandoq_rb.Checked, Cyvoro.traznameh_dt, False)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The combo can be used only while RadioButton2 is checked.
        ComboBox1.Enabled = RadioButton2.Checked
    End Sub

   
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1014\p3p_6_30_reps_sandoq_asnad_count.wmv"))
    End Sub
End Class
