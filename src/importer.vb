' Turns text pasted from the clipboard into rows of a grid and saves them as records in the info
' table. Button1_Click splits the clipboard into ListBox1 lines and calls b1_Click, which adds
' grid rows as needed and maps the ComboBox2 choice to a grid column for data_grid_adder.
' data_grid_adder fills that column, tags each row with the ComboBox1 group and colours column 1
' by a table lookup. Button9_Click later copies the database file to a backup, then inserts every
' row except those whose column 1 is red or yellow. The acc_num_selected field is shared by these
' steps and decides whether column 1 is generated or pasted.
Imports font_installer.myTextBox
Imports font_installer.myControls
Imports public_objects
Public Class importer
    ''' <summary>
    ''' Adds rows only when there are more pasted lines than rows. For example, 10 lines and 4 rows
    ''' add 6 rows, and existing rows are never removed.
    ''' </summary>
    Sub b1_Click(ByVal l As Integer)
        Dim tempp(3) As Integer
        Dim k As Integer
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی:نام گروه را وارد نکرده اید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If ListBox1.Items.Count = 0 And ListBox1.Items.Count = 0 And ListBox1.Items.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای افزودن وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Try
            tempp(3) = ListBox1.Items.Count
            If ListBox1.Items.Count > tempp(3) Then tempp(3) = ListBox1.Items.Count
            If ListBox1.Items.Count > tempp(3) Then tempp(3) = ListBox1.Items.Count
            k = DataGridView1.Rows.Count
            If tempp(3) - k > 0 Then DataGridView1.Rows.Add(Math.Abs(tempp(3) - k))
        Catch ex As Exception
        End Try
        ' Maps the ComboBox2 position to a grid column and skips columns 5 and 6, which hold the
        ' group. For example, index 3 gives l = 4 and column 4, while index 4 gives l = 5 and
        ' column 7. Button4_Click uses the same mapping.
        If l > 4 Then
            l += 2
        Else
            l = l
        End If
        data_grid_adder(l)
    End Sub
    ''' <summary>
    ''' Numbers start one past the table's current maximum. If the maximum is 120, rows get 121, 122
    ''' and so on, unless column 1 itself was pasted.
    ''' </summary>
    Public Sub data_grid_adder(ByVal numm As Integer)
        Dim l As Integer
        Dim sh As Integer
        Try
            sh = InfoTableAdapter.max_num().GetValueOrDefault() + 1

            For l = 0 To ListBox1.Items.Count - 1

                DataGridView1.Rows(l).Cells(numm).Value = ListBox1.Items.Item(l).ToString
                If acc_num_selected = False Then DataGridView1.Rows(l).Cells(1).Value = sh + l
                DataGridView1.Rows(l).Cells(5).Value = ComboBox1.SelectedValue
                DataGridView1.Rows(l).Cells(6).Value = ComboBox1.Text
                Application.DoEvents()
            Next
            ' Runs only for pasted numbers in column 1. A number with no match turns green, and
            ' one that already exists turns yellow. Red overrides both when Val gives 0, which
            ' includes text that doesn't start with a number. Button9_Click skips yellow and red
            ' rows.
            If numm = 1 Then
                For l = 0 To ListBox1.Items.Count - 1
                    Dim dt As Integer? = InfoTableAdapter.count_num(Val(ListBox1.Items.Item(l)))
                    If dt = 0 Then
                        DataGridView1.Rows(l).Cells(1).Style.BackColor = Color.LightGreen
                    Else
                        DataGridView1.Rows(l).Cells(1).Style.BackColor = Color.Yellow
                    End If

                    If Val(ListBox1.Items.Item(l)) = 0 Then DataGridView1.Rows(l).Cells(1).Style.BackColor = Color.Red
                    Application.DoEvents()
                Next
            End If
            total_Label5.Text = DataGridView1.Rows.Count
        Catch ex As Exception
            show_hide_progress(2, "در حال دریافت و آماده سازی اطلاعات")
            MsgBox("کاربر گرامی: بروز خطا" & ex.ToString, MsgBoxStyle.Information, "")
        End Try
    End Sub
    ''' <summary>
    ''' Flips the Enabled state of whatever control it is passed. A pair of calls restores the
    ''' original state.
    ''' </summary>
    Public Sub tt(ByVal o As Control)
        If o.Enabled = True Then
            o.Enabled = False
        ElseIf o.Enabled = False Then
            o.Enabled = True
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A throwaway TextBox is used only so its Lines property splits the clipboard text into
        ' lines.
        Dim temp As TextBox = New TextBox
        tt(sender)
        Button1.Enabled = False
        show_hide_progress(1, "در حال دریافت و آماده سازی اطلاعات")
        ListBox1.Items.Clear()
        temp.Clear()
        temp.Text = My.Computer.Clipboard.GetText
        For Each l As String In temp.Lines
            ListBox1.Items.Add(l)
        Next
        ' Set before b1_Click so that pasted column 1 values are not overwritten by generated
        ' numbers. It stays set for later pastes into other columns.
        If ComboBox2.SelectedIndex = 0 And ListBox1.Items.Count > 0 Then acc_num_selected = True
        b1_Click(ComboBox2.SelectedIndex + 1)
        show_hide_progress(2, "در حال دریافت و آماده سازی اطلاعات")
        show_hide_progress(1, "در حال تعیین شماره های مشکل دار و تکراری")
        show_hide_progress(2, "در حال تعیین شماره های مشکل دار و تکراری")
        tt(sender)
        Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Blanks the column chosen in ComboBox2 for every row, using the same index-to-column mapping
    ''' as b1_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim l As Integer
        ListBox1.Items.Clear()
        For l = 0 To DataGridView1.Rows.Count - 1
            Select Case ComboBox2.SelectedIndex
                Case 0
                    DataGridView1.Rows(l).Cells(1).Value = ""
                Case 1
                    DataGridView1.Rows(l).Cells(2).Value = ""
                Case 2
                    DataGridView1.Rows(l).Cells(3).Value = ""
                Case 3
                    DataGridView1.Rows(l).Cells(4).Value = ""
                Case 4
                    DataGridView1.Rows(l).Cells(7).Value = ""
                Case 5
                    DataGridView1.Rows(l).Cells(8).Value = ""
                Case 6
                    DataGridView1.Rows(l).Cells(9).Value = ""
                Case 7
                    DataGridView1.Rows(l).Cells(10).Value = ""
                Case 8
                    DataGridView1.Rows(l).Cells(11).Value = ""
                Case 9
                    DataGridView1.Rows(l).Cells(12).Value = ""
                Case 10
                    DataGridView1.Rows(l).Cells(13).Value = ""
                Case 11
                    DataGridView1.Rows(l).Cells(14).Value = ""
                Case 12
                    DataGridView1.Rows(l).Cells(15).Value = ""
                Case 13
                    DataGridView1.Rows(l).Cells(16).Value = ""
                Case 14
                    DataGridView1.Rows(l).Cells(17).Value = ""
            End Select
        Next
        ' Clearing column 1 lets the next paste generate numbers again.
        If ComboBox2.SelectedIndex = 0 Then acc_num_selected = False
    End Sub


    Private Sub importer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            main.side_panel.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the groups that ComboBox1 shows. The first ComboBox2 option targets column 1.
        Me.Group_registerTableAdapter.Fill(Me.Cyvoro.group_register)
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        vahed_archive.ShowDialog()
        ' Reloads after the modal dialog closes, so groups added there appear in ComboBox1.
        Me.Group_registerTableAdapter.Fill(Me.Cyvoro.group_register)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        DataGridView1.Rows.Clear()
        acc_num_selected = False
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim we, j As Integer
        we = e.RowIndex
        j = e.ColumnIndex
        ' Column 0 acts as a delete button. Header clicks have RowIndex -1 and are ignored.
        If j = 0 Then
            If we > -1 Then
                DataGridView1.Rows.RemoveAt(we)
                total_Label5.Text = DataGridView1.Rows.Count
            End If
        End If


    End Sub
    ''' <summary>
    ''' True while column 1 holds pasted values rather than numbers generated by data_grid_adder.
    ''' Button4_Click (for column 1) and Button10_Click reset it.
    ''' </summary>
    Dim acc_num_selected As Boolean = False
    ''' <summary>
    ''' Overwrites main_bak.mdf with a copy of main.mdf under the startup folder.
    ''' </summary>
    Sub saver()
        Dim appe As String = Application.StartupPath & "\"
        Try
            My.Computer.FileSystem.CopyFile( _
                   appe & "data\base\main.mdf", appe & "data\base\main_bak.mdf", True)
            MsgBox("کاربر گرامی: پشتیبانگیری با موفقیت انجام شد", MsgBoxStyle.Information, "")
        Catch ex As Exception
            MsgBox("کاربر گرامی: متاسفانه  پشتیبان گیری از اطلاعات انجام نشد" & ex.ToString, MsgBoxStyle.Critical, "")
        End Try
    End Sub
    ''' <summary>
    ''' Copies main_bak.mdf back over main.mdf, the reverse of saver.
    ''' </summary>
    Sub restorer()
        Dim appe As String = Application.StartupPath & "\"
        Try
            My.Computer.FileSystem.CopyFile( _
                   appe & "data\base\main_bak.mdf", appe & "data\base\main.mdf", True)
            MsgBox("کاربر گرامی: برگرداندن اطلاعات به حالت اولیه  با موفقیت انجام شد", MsgBoxStyle.Information, "")
        Catch ex As Exception
            MsgBox("کاربر گرامی: متاسفانه  پشتیبان گیری از اطلاعات انجام نشد" & ex.ToString, MsgBoxStyle.Critical, "")
        End Try
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim rows_count As Integer
        Dim l, i2, c(17) As Integer
        Dim st(17) As String
        Dim b6 As Boolean = False

        i2 = 0
        l = 0
        rows_count = 0
        rows_count = DataGridView1.Rows.Count
        ' The backup is taken before any insert, so restorer can return to the state before this
        ' save.
        saver()
        Panel1.Show()
        tt(Me)
        Try
            If rows_count > 0 Then
                For l = 0 To rows_count - 1
                    Application.DoEvents()

                    ' st(0) holds column 1, st(1) holds column 2, and so on. With st sized 18, the
                    ' grid can have at most 19 columns.
                    For i2 = 0 To DataGridView1.Columns.Count - 2
                        st(i2) = dt_compute_to_string(DataGridView1.Rows(l).Cells(i2 + 1).Value)
                    Next

                    b6 = False
                    ' Rows whose column 1 was never coloured keep their default colour and are
                    ' inserted, which is the case when numbers were generated.
                    If DataGridView1.Rows(l).Cells(1).Style.BackColor = Color.Red Or DataGridView1.Rows(l).Cells(1).Style.BackColor = Color.Yellow Then
                        b6 = False
                    Else
                        b6 = True
                    End If
                    If b6 = False Then GoTo fin

                    If InfoTableAdapter.Insert(Val(st(0)), st(2), st(3), st(1), st(6), st(7), st(9), st(11), st(15), current_user_read("olampus"), current_date_read("olampus"), Format(Now, "HH:mm:ss"), st(8), "", st(10), st(14), st(13), st(12), _
                "بی حساب", "حساب باز", st(16), "", ComboBox1.SelectedValue, ComboBox1.Text, "", "", 0, 0, "", "", 0, 0, "") > 0 Then
                        c(0) = c(0) + 1
                        Label11.Text = rows_count - c(0)
                    End If

fin:
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString & " بروز خطا ! ", MsgBoxStyle.Critical, "")
        End Try
        MsgBox("کاربر گرامی: تعداد ردیف های ذخیره شده برابر است با: " & c(0).ToString, MsgBoxStyle.Information, "")
        ' Re-enables the form that was disabled before the loop.
        tt(Me)
        Panel1.Hide()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        saver()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        restorer()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        movie_player(pathh("\data\help\movie\data\tutorial\1003\p11p_7_10_input_data_importer.wmv"))
    End Sub

    Private Sub InfoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits pending control edits, EndEdit pushes them into the dataset, and Update
        ' writes the info table back to the database.
        Me.Validate()
        Me.InfoBindingSource.EndEdit()
        Me.InfoTableAdapter.Update(Me.Cyvoro.info)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim l As Integer
        show_hide_progress(1, "در حال تغییر گروه...")
        Try
            ' Restamps the group only on rows that have a matching pasted line. Rows beyond the
            ' shorter of the two counts keep their old group.
            For l = 0 To Math.Min(ListBox1.Items.Count, DataGridView1.Rows.Count) - 1
                DataGridView1.Rows(l).Cells(5).Value = ComboBox1.SelectedValue
                DataGridView1.Rows(l).Cells(6).Value = ComboBox1.Text
            Next
        Catch ex As Exception
            MsgBox(ex.ToString & " بروز خطا ! ", MsgBoxStyle.Critical, "")
        End Try

        show_hide_progress(2, "در حال تغییر گروه...")
    End Sub
End Class
