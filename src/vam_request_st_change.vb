''' <summary>
''' A form for finding loan request rows, changing their status and saving the changes. The three
''' search boxes and the reload button each refill the shared Cyvoro.vam_request table through
''' Vam_requestTableAdapter. Clicking the status button column opens vam_request_st_list and writes
''' the chosen text into the grid. The changes reach the database only when the save handler runs.
''' </summary>
Public Class vam_request_st_change
    Private Sub customer_select_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The money columns show thousands separators and no decimals ("n0"), so 1234567.8
            ' appears as 1,234,568. Any error here, such as a missing column name, is swallowed so
            ' the form still opens.
            Me.DataGridView1.Columns("cash").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Columns("mandeh").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Columns("avg_mablaq").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' F5 and F12 reuse the save and reload click handlers, Up and Down move focus to the grid, and
    ''' Escape closes the form.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                f5Button3_Click(sender, e)
            Case Keys.F12
                f12Button1_Click(sender, e)
            ' Return is matched with an empty case, so it deliberately does nothing at form level.
            Case Keys.Return
            Case Keys.Down
                DataGridView1.Select() : DataGridView1.Focus()
            Case Keys.Up
                DataGridView1.Select() : DataGridView1.Focus()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub f5Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Validate and EndEdit push any pending cell edit into the bound table before Update,
            ' otherwise the last edited value would not be written. The save dialog appears only
            ' when at least one row was saved.
            Me.Validate()
            Me.Vam_requestBindingSource.EndEdit()
            If Me.Vam_requestTableAdapter.Update(Me.Cyvoro.vam_request) > 0 Then save_dialoge.ShowDialog()
        Catch ex As Exception
            MsgBox("بروز خطا.لطفا مجدادا تلاش نمایید" & ex.ToString)
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            Dim str As String = ""
            Dim index As Integer = e.ColumnIndex
            Dim row_index As Integer = e.RowIndex
            ' Only column 6 opens the picker. The status text in column 5 is mapped to index 0, 1
            ' or 2, and a null or unrecognised text leaves index 0.
            If index = 6 Then
                Dim ind As Integer
                If Not IsDBNull(DataGridView1.Rows(row_index).Cells(5).Value) Then
                    str = DataGridView1.Rows(row_index).Cells(5).Value.ToString
                    ind = 0
                    Select Case str
                        Case "در انتظار"
                            ind = 0
                        Case "پرداخت شد"
                            ind = 1
                        Case "انصراف داد"
                            ind = 2
                    End Select
                End If
                vam_request_st_list.ComboBox1.SelectedIndex = ind
                If vam_request_st_list.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' On OK the combo text replaces the status cell. This change is only in memory
                    ' until the form is saved.
                    DataGridView1.Rows(row_index).Cells(5).Value = vam_request_st_list.ComboBox1.Text
                End If
            End If
            ' The picker is disposed after every click, in any column, so the next use starts from
            ' a new instance.
            vam_request_st_list.Dispose()
        Catch ex As Exception
            MsgBox("بروز خطا.لطفا مجدادا تلاش نمایید" & ex.ToString)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1008\p2p_4_21_request_change_status.wmv"))
    End Sub

    Private Sub NumTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumTextBox1.TextChanged
        Try
            ' Val reads only leading digits, so "12ab" searches 12 and an empty box searches 0. A
            ' number too large for CInt raises an error, which is caught and shown.
            Me.Vam_requestTableAdapter.FillBy_num(Me.Cyvoro.vam_request, CInt(Val(NumTextBox1.Text)))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            Me.Vam_requestTableAdapter.FillBy_acc_num(Me.Cyvoro.vam_request, CInt(Val(TextBox1.Text)))
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        public_objects.major.show_hide_progress(1, "در حال جستجو")
        Try
            ' The typed text is wrapped in % wildcards for a contains match, and every keystroke
            ' runs a new query. On failure the progress indicator is hidden before the message and
            ' again afterwards.
            Me.Vam_requestTableAdapter.FillBy_name(Me.Cyvoro.vam_request, "%" & TextBox2.Text & "%")
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال جستجو")
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2, "در حال جستجو")
    End Sub

    Private Sub f12Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        public_objects.major.show_hide_progress(1, "در حال جستجو")
        Try
            Me.Vam_requestTableAdapter.Fill(Me.Cyvoro.vam_request)
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال جستجو")
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2, "در حال جستجو")
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Enter is suppressed inside the grid so it does not move to the next row.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
        End If
    End Sub
End Class
