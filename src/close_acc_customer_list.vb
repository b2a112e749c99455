''' <summary>
''' Shows the rows of the customer_list table of the Cyvoro dataset in DataGridView1 through
''' Customer_listBindingSource, and lets the user search, reload, print, or open the close_account
''' dialog for the current row. Load passes the grid and table to grid_sett_loader, sets the number
''' format of the money columns and fills the two search combos. FormClosing passes the grid back to
''' grid_sett_saver. ComboBox1 and ComboBox2 are kept on the same index, so the text of ComboBox2
''' names the grid column that matches the choice in ComboBox1, and both the search and the column
''' scroll use it. F2, F3 and F8 call the same handlers as Button1, Button2 and Button4.
''' </summary>
Public Class close_acc_customer_list

#Region "form evnets"
    ''' <summary>
    ''' Any exception from saving the grid settings is swallowed, so closing always goes ahead.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            public_objects.major.grid_sett_saver(Me.DataGridView1, Me.Name)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Up and Down only move focus to the grid, so the arrow keys then move between its rows.
        ' Escape closes the form, which raises FormClosing.
        Select Case e.KeyCode

            Case Keys.F2
                f2Button1_Click(sender, e)
            Case Keys.F3
                f3Button2_Click(sender, e)
            Case Keys.F8
                f8Button4_Click(sender, e)
            Case Keys.Up
                Me.DataGridView1.Select()
                Me.DataGridView1.Focus()
            Case Keys.Down
                Me.DataGridView1.Select()
                Me.DataGridView1.Focus()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' All the setup steps share one Try. If a column named below is missing, the formats
            ' after it are not applied and the error is ignored.
            public_objects.major.grid_sett_loader(Me.DataGridView1, Me.Name, Me.Cyvoro.customer_list, True, Customer_listBindingSource)
            ' "n0" shows group separators and no decimals. For example, 1234567.8 is shown as
            ' 1,234,568 under an English culture.
            Me.DataGridView1.Columns("balance").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Columns("daryaft_summ").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Columns("pardakht_summ").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Columns("sum_out_chk").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Columns("sum_dar_chk").DefaultCellStyle.Format = "n0"
            Me.DataGridView1.Columns("vam_varizi_summ").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try

        ' This call is outside the Try, so its exceptions are not swallowed here.
        public_objects.major.search_combo_loader(Me.Cyvoro.customer_list, Me.ComboBox1, Me.ComboBox2)
        ' Changing the index from -1 to 0 raises SelectedIndexChanged, which lines up ComboBox2
        ' and scrolls the grid. If ComboBox1 is empty, this assignment throws.
        Me.ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' This needs ComboBox2 to list its items in the same order as ComboBox1, because only the
        ' index is copied across.
        Me.ComboBox2.SelectedIndex = Me.ComboBox1.SelectedIndex
        Try
            ' Makes the chosen column the first one visible. If the name is unknown or the column
            ' cannot be scrolled to, the exception is ignored.
            Me.DataGridView1.FirstDisplayedScrollingColumnIndex = Me.DataGridView1.Columns(Me.ComboBox2.Text).Index
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "grid section"

    Private Sub f3Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            ' On failure, the handler shows a message and stops.
            Me.Customer_listTableAdapter.Fill(Me.Cyvoro.customer_list)

        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
            Exit Sub
        End Try

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3_Click(sender, e)
        End If
    End Sub 'enter jostoju

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' When auto-search is on, each text change runs the full search.
            If Me.auto_searchCheckBox2.Checked Then
                Button3_Click(sender, e)
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

#End Region

#Region "toolbar section"

    Private Sub f2Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            If Me.DataGridView1.Rows.Count = 0 Then
                MsgBox("کاربر گرامی : ابتدا باید مشتری را انتخاب نمایید", MsgBoxStyle.Information, "")

                Exit Sub
            End If
            Dim b_n As Integer
            ' Saves the row index before the refill below reloads the table. Index 4 is restored
            ' as index 4, so it points to the same customer only if the refill keeps the row
            ' order.
            b_n = Me.Customer_listBindingSource.Position

            ' ShowDialog blocks, so the reload runs only after close_account closes.
            close_account.ShowDialog()
            close_account.Dispose()

            Me.Customer_listTableAdapter.Fill(Me.Cyvoro.customer_list)
            Me.Customer_listBindingSource.Position = b_n
            close_account.MaskedTextBox1.Focus()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try


    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' -1 means no search field has been chosen.
        If Me.ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' ComboBox2 gives the column name and TextBox1 the search text. CheckBox1 and the
        ' connection string are passed along with them.
        public_objects.major.data_filler(Me.Cyvoro.customer_list, Me.ComboBox2, Me.TextBox1, Me.CheckBox1, My.Settings.mainConnectionString)
    End Sub

    Private Sub f8Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click

        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")

            Exit Sub
        End If
        Dim PR As olampus_ns.print_select = New olampus_ns.print_select
        ' The Tag packs six "@"-separated fields: the table name, a fixed token, the connection
        ' string, the title, "p", and the permission result with "37" joined directly after it.
        PR.Tag = Me.Cyvoro.customer_list.TableName & _
                 "@num<1100@" & _
                             My.Settings.mainConnectionString & _
                 "@ لیست مشتریان بر اساس وضعیت حساب " & _
                 "@" & _
                 "p" & _
                 "@" & _
                  public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & _
                 "37"

        ' Both the export and the settings write finish before the print dialog opens.
        public_objects.major.grid_print_data_to_xml(Me.Cyvoro, Me.Cyvoro.customer_list.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        PR.ShowDialog()

    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1003\p12p_2_12_input_data_change_account_status.wmv"))
    End Sub

#End Region

End Class
