''' <summary>
''' Search dialog whose Tag picks the table it works on: "i" takes info_print.Cyvoro2.info and "cu"
''' takes info_archive.Cyvoro2.archive_info. Load fills both combos from that table, then restores
''' the two checkboxes and ComboBox1 through form_stt_reader, and closing writes the same three
''' values back through form_stt_saver. Button1, or each text change while auto_searchCheckBox2 is
''' checked, hands dt, ComboBox2, TextBox1 and CheckBox1 to data_filler.
''' </summary>
Public Class search_info_sub
    ''' <summary>
    ''' Stays an empty table unless Tag is "i" or "cu" at load.
    ''' </summary>
    Dim dt As New DataTable

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Values are stored as strings such as "True" or "2". Any failure is swallowed so
            ' closing still goes ahead.
            form_stt_saver(Me.Name, CheckBox1.Name, CheckBox1.Checked.ToString, "forms_stt.mdf")
            form_stt_saver(Me.Name, auto_searchCheckBox2.Name, auto_searchCheckBox2.Checked.ToString, "forms_stt.mdf")
            form_stt_saver(Me.Name, ComboBox1.Name, ComboBox1.SelectedIndex.ToString, "forms_stt.mdf")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub print_selection_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Escape closes the form, yet foco below still runs for that key.
            Case Keys.Escape : Me.Close()
        End Select
        foco(e, Me, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))

    End Sub
    Private Sub search_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        TextBox1.Select()
        TextBox1.Focus()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information, "")
        Else
            data_filler(dt, ComboBox2, TextBox1, CheckBox1, My.Settings.info_PRConnectionString)
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Equal indexes pair an item with its column name only if search_combo_loader fills both
        ' combos in the same order.
        ComboBox2.SelectedIndex = ComboBox1.SelectedIndex
        Try
            If Me.Tag = "i" Then
                ' If no column has that name, the lookup throws and the catch leaves the grid
                ' where it was.
                info_print.DataGridView1.FirstDisplayedScrollingColumnIndex = info_print.DataGridView1.Columns(ComboBox2.Text).Index
            End If
            If Me.Tag = "cu" Then
                info_archive.DataGridView1.FirstDisplayedScrollingColumnIndex = info_archive.DataGridView1.Columns(ComboBox2.Text).Index
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Calling the click handler directly means the missing-type message can appear on
            ' every keystroke.
            If auto_searchCheckBox2.Checked = True Then Button1_Click(sender, e)
        Catch ex As Exception
            msg(ex.ToString)
        End Try

    End Sub

    Private Sub search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.Tag = "i" Then
            dt = info_print.Cyvoro2.info
            Me.Text = "جستجو بین چک های صادره  "
        End If
        If Me.Tag = "cu" Then
            dt = info_archive.Cyvoro2.archive_info
            Me.Text = "جستجو بین مشتریان  "
        End If
        search_combo_loader(dt, ComboBox1, ComboBox2)
        ' Picking the first item before reading settings keeps a selection even if the reads below
        ' fail.
        If ComboBox1.SelectedIndex = -1 Then ComboBox1.SelectedIndex = 0
        Try

            CheckBox1.Checked = CType(form_stt_reader(Me.Name, CheckBox1.Name, "True", "forms_stt.mdf"), Boolean)
            auto_searchCheckBox2.Checked = CType(form_stt_reader(Me.Name, auto_searchCheckBox2.Name, "True", "forms_stt.mdf"), Boolean)
            ' Setting SelectedIndex raises ComboBox1_SelectedIndexChanged, so ComboBox2 and the
            ' grid follow. An index out of range throws and is ignored.
            ComboBox1.SelectedIndex = Val(form_stt_reader(Me.Name, ComboBox1.Name, "0", "forms_stt.mdf"))
        Catch ex As Exception

        End Try
    End Sub

End Class
