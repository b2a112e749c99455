' Implements a search dialog over a table taken from whichever form its Tag names: "c", "vr", "cd"
' or "co". On load it picks that table, fills the two combo boxes from it and restores the saved
' checkbox and combo states; on close it saves them again. Enter, the button or typing with auto
' search on all run the same search through major.data_filler. Picking a search item also scrolls
' the tagged form's grid to that column.
Option Explicit On
Imports System.Data.Odbc
Imports public_objects
Public Class customer_search_sub
    ''' <summary>
    ''' Shared by load and search; if the Tag matches none of the four values, it stays this new
    ''' empty table.
    ''' </summary>
    Dim dt As New DataTable
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Errors while saving are swallowed, so a failed save never blocks closing.
            major.form_stt_saver(Me.Name, CheckBox1.Name, CheckBox1.Checked.ToString, "forms_stt.mdf")
            major.form_stt_saver(Me.Name, auto_searchCheckBox2.Name, auto_searchCheckBox2.Checked.ToString, "forms_stt.mdf")
            major.form_stt_saver(Me.Name, ComboBox1.Name, ComboBox1.SelectedIndex.ToString, "forms_stt.mdf")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter runs the same search as the button.
                Button1_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub
    Private Sub search_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextBox1.Select()
        TextBox1.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Index -1 means no search type is chosen, so the search is refused.
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        major.data_filler(dt, ComboBox2, TextBox1, CheckBox1, My.Settings.mainConnectionString)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The combo boxes are matched by index, so both must be filled in the same order;
        ' ComboBox2's text is then used as a column name.
        ComboBox2.SelectedIndex = ComboBox1.SelectedIndex
        Try
            ' A column name missing from that grid throws here, and the error is ignored.
            If Me.Tag = "c" Then customer_register.DataGridView1.FirstDisplayedScrollingColumnIndex = customer_register.DataGridView1.Columns.Item(ComboBox2.Text).Index
            If Me.Tag = "vr" Then vam_request.DataGridView1.FirstDisplayedScrollingColumnIndex = vam_request.DataGridView1.Columns.Item(ComboBox2.Text).Index
            If Me.Tag = "cd" Then cheque_daryafti_sarresid.DataGridView1.FirstDisplayedScrollingColumnIndex = cheque_daryafti_sarresid.DataGridView1.Columns.Item(ComboBox2.Text).Index
            If Me.Tag = "co" Then cheque_out_mine_sarresid.DataGridView1.FirstDisplayedScrollingColumnIndex = cheque_out_mine_sarresid.DataGridView1.Columns.Item(ComboBox2.Text).Index

        Catch ex As Exception
        End Try
    End Sub


    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        Try
            ' With auto search on, every keystroke runs a full search.
            If auto_searchCheckBox2.Checked Then
                Button1_Click(sender, e)
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Me.Tag = "c" Then
            dt = customer_register.Cyvoro.info
            Me.Text = "جستجو بین اعضاء  "
        End If

        If Me.Tag = "vr" Then
            dt = vam_request.Cyvoro.vam_request
            Me.Text = "جستجو بین تقاضا های وام  "
        End If

        If Me.Tag = "cd" Then
            dt = cheque_daryafti_sarresid.Cyvoro.new_check
            Me.Text = "جستجو بین چک های دریافتی از مشتری  "
        End If


        If Me.Tag = "co" Then
            dt = cheque_out_mine_sarresid.Cyvoro.out_cheque_khodeman
            Me.Text = "جستجو بین چک های پرداختی به مشتری  "
        End If


        ' The combo boxes are filled from the table chosen above.
        major.search_combo_loader(dt, ComboBox1, ComboBox2)

        ' Defaults to the first item before the saved index is restored, which also fires the
        ' mirroring and scrolling handler.
        If ComboBox1.SelectedIndex = -1 Then ComboBox1.SelectedIndex = 0



        Try

            ' The saved or default string "True" is converted to Boolean on assignment.
            CheckBox1.Checked = major.form_stt_reader(Me.Name, CheckBox1.Name, "True", "forms_stt.mdf")
            auto_searchCheckBox2.Checked = major.form_stt_reader(Me.Name, auto_searchCheckBox2.Name, "True", "forms_stt.mdf")
            ' Val turns the saved text into a number, so "2" gives index 2; an out-of-range index
            ' throws, is caught, and leaves the default.
            ComboBox1.SelectedIndex = CInt(Val(major.form_stt_reader(Me.Name, ComboBox1.Name, "0", "forms_stt.mdf")))

        Catch ex As Exception
        End Try


    End Sub


End Class
