' A customer-by-group picker dialog that loads customer rows into the shared customer_list table
' and shows them in DataGridView1 with per-row check cells. Three paths refill that table: picking
' a group in ComboBox111, checking CheckBox1 to load every customer, or running a search through
' data_filler. Each path ends in calc, which refreshes the total, matching and remaining counts.
' Enter sets DialogResult to OK and Escape sets it to Cancel.
Imports public_objects.major

Public Class group_select

    Private Sub me_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' show_hide_progress is called with 1 before the group fill and with 2 after it, so the
        ' progress display covers only this part of the load.
        show_hide_progress(1)
        Try
            Group_countTableAdapter.Fill(Cyvoro.group_count)
            DataGridView1.Focus()
            ' Clearing the selection here makes the later assignment of index 0 a real change, so
            ' SelectedIndexChanged fires and loads the first group's customers.
            ComboBox111.SelectedIndex = -1
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2)
        search_combo_loader(Cyvoro.customer_list, ComboBox2, ComboBox3)
        If ComboBox111.Items.Count > 0 Then ComboBox111.SelectedIndex = 0
        ' When this changes the index, ComboBox2's handler copies it into ComboBox3, which sets
        ' the default search column.
        ComboBox2.SelectedIndex = 0
        CheckBox222.Checked = False
        CheckBox1.Checked = False
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' On a form shown with ShowDialog, assigning DialogResult closes it, so Enter
                ' confirms without a Close call.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case Keys.Escape
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            Case Keys.Down, Keys.Up
                DataGridView1.Select()
                DataGridView1.Focus()
            Case Keys.F2
                f2Button3_Click(sender, e)
        End Select
    End Sub

    Private Sub f2Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The search runs only while a search column is selected in ComboBox3.
        If ComboBox3.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' data_filler refills customer_list from the search, so calc must run afterwards to bring
        ' the counts in line with the new rows.
        data_filler(Cyvoro.customer_list, ComboBox3, TextBox1, CheckBox3, My.Settings.mainConnectionString)
        calc()
    End Sub
    Sub check_all()
        Dim i As Integer
        ' Copies CheckBox222's state into the first cell of every grid row, so a single toggle
        ' checks or clears all rows.
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(0).Value = CheckBox222.Checked
        Next
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox222.CheckedChanged
        Call check_all()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' With auto search on, every keystroke reruns the search; errors are reported through
            ' msg instead of being thrown.
            If auto_searchCheckBox2.Checked Then
                Call f2Button3_Click(sender, e)
            End If
        Catch ex As Exception
            msg(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call f2Button3_Click(sender, e)
        End If
    End Sub

    Private Sub ComboBox111_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox111.SelectedIndexChanged
        Try
            ' A failed fill is ignored, and calc then counts whatever rows remain in the table.
            Customer_listTableAdapter.FillBy_groupcode(Cyvoro.customer_list, ComboBox111.SelectedValue)
        Catch ex As Exception

        End Try
        Call calc()
    End Sub
    Sub calc()
        Try
            total_count_Label2.Text = Cyvoro.customer_list.Rows.Count.ToString
            ' Counts rows whose st_account equals the literal; for example, 10 rows with 7 matches
            ' show 7 here and 10 − 7 = 3 in the next label.
            acceptable_Label2.Text = dt_compute_to_double(Cyvoro.customer_list.Compute("Count(num)", "st_account='حساب باز'"))
            none_acceptable_Label7.Text = Val(total_count_Label2.Text) - Val(acceptable_Label2.Text)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            ' Matching cells are painted green and all others red; a cell with no value throws
            ' inside the Try and keeps its default colour.
            If e.ColumnIndex = DataGridView1.Columns("st_account_col").Index Then
                If e.Value.ToString.Contains("باز") Then
                    e.CellStyle.BackColor = Color.LightGreen
                Else
                    e.CellStyle.BackColor = Color.Red
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' ComboBox3 follows ComboBox2 by position; if ComboBox2's text names no grid column, the
        ' scroll lookup fails and is skipped.
        ComboBox3.SelectedIndex = ComboBox2.SelectedIndex
        Try
            DataGridView1.FirstDisplayedScrollingColumnIndex = DataGridView1.Columns(ComboBox2.Text).Index
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            ' Checked loads all customers; unchecked reruns the group handler to reload only the
            ' selected group.
            If CheckBox1.Checked Then
                Customer_listTableAdapter.Fill(Cyvoro.customer_list)
            Else
                ComboBox111_SelectedIndexChanged(sender, e)
            End If
        Catch ex As Exception

        End Try
        calc()
    End Sub

End Class
