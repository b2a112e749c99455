''' <summary>
''' The groups with their number of members; the chosen group's accounts open in customer_register,
''' which reads NumTextBox, Name_groupTextBox, Cyvoro.group_count and calc_sum of this form's default
''' instance.
''' </summary>
Public Class customer_group_list

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        calc_sum()
    End Sub

    ''' <summary>
    ''' Reads the groups and their member counts again, keeping the chosen group, and shows the total.
    ''' </summary>
    Public Sub calc_sum()
        Dim b_n As Integer = Group_countBindingSource.Position
        Try
            Group_countTableAdapter.Fill(Cyvoro.group_count)
            If b_n > 0 Then Group_countBindingSource.Position = b_n
            sum_lbl.Text = public_objects.major.format_number(public_objects.major.dt_compute_to_double(Cyvoro.group_count.Compute("sum(CountOfnum)", "")))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2, Keys.Enter
                f2Button1_Click(sender, e)
            Case Keys.F12
                calc_sum()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub f2Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Group_countBindingSource.Current Is Nothing Then
            MsgBox("کاربر گرامی : ابتدا گروه را انتخاب نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' customer_register reads the chosen group at Load, so an open one is closed and opened anew.
        If Application.OpenForms("customer_register") IsNot Nothing Then customer_register.Close()
        customer_register.MdiParent = Me.MdiParent
        customer_register.Show()
        customer_register.BringToFront()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then f2Button1_Click(sender, e)
    End Sub

    Private Sub f12Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        calc_sum()
    End Sub

End Class
