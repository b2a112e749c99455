''' <summary>
''' A customer picker form. Loading restores the saved grid layout, binds the grid to customer_list
''' and fills two parallel search combo boxes. Closing saves the layout under the form's name.
''' Searches go through data_filler with the column chosen in ComboBox2 and are started by Button3,
''' by Enter in TextBox1, or by each text change while auto-search is checked. F2 reloads the table
''' from the database, F3 sets DialogResult to OK and Escape closes the form.
''' </summary>
Public Class customer_select_zamen
    Private Sub me_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            public_objects.major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub info_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' The grid is bound through CustomerlistBindingSource. The balance column then shows
            ' grouped digits with no decimals, so 1234567.8 displays as 1,234,568.
            public_objects.major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.customer_list, True, CustomerlistBindingSource)
            DataGridView1.Columns("balance").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try
        ' This runs outside the Try, so the combo boxes are still filled when the grid setup
        ' fails. Setting index 0 raises SelectedIndexChanged whenever the index actually changes.
        public_objects.major.search_combo_loader(Cyvoro.customer_list, ComboBox1, ComboBox2)
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub f2Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            Customer_listTableAdapter.Fill(Cyvoro.customer_list)
        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try
    End Sub

    Private Sub me_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.F2
                ' The KeyEventArgs is passed on but the click handler ignores its arguments.
                f2Button2_Click(sender, e)
            Case Keys.F3
                ' On a modal form, setting DialogResult hides the form and returns OK from
                ' ShowDialog.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case Keys.Escape
                Me.Close()
            Case Keys.Up
                DataGridView1.Focus()
                DataGridView1.Select()
            Case Keys.Down
                DataGridView1.Focus()
                DataGridView1.Select()

        End Select
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        ' ComboBox2 is passed instead of ComboBox1 because it holds the grid column names at the
        ' matching index.
        public_objects.major.data_filler(Cyvoro.customer_list, ComboBox2, TextBox1, CheckBox1, My.Settings.mainConnectionString)
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            If auto_searchCheckBox2.Checked = True Then
                Button3_Click(sender, e)
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3_Click(sender, e)
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' This keeps the two lists on the same index. ComboBox2's text names a grid column, which
        ' is then scrolled into view.
        ComboBox2.SelectedIndex = ComboBox1.SelectedIndex
        Try
            DataGridView1.FirstDisplayedScrollingColumnIndex = DataGridView1.Columns(ComboBox2.Text).Index
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        Try
            If e.ColumnIndex = DataGridView1.Columns("st_account").Index Then
                ' A DBNull value gives an empty string and paints the cell red. A value of Nothing
                ' throws and leaves the cell unstyled.
                If e.Value.ToString.Contains("باز") = True Then
                    e.CellStyle.BackColor = Color.LightGreen
                Else
                    e.CellStyle.BackColor = Color.Red
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' 13 is the key code for Enter.
        If e.KeyCode = 13 Then
            e.Handled = True
        End If
    End Sub
End Class
