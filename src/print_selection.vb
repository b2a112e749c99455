''' <summary>
''' The print menu of info_print: the cheque kind (its key in saver.pic_loader and in the layout tables), then the cheque
''' printed on it (preview_form), the envelope (print_letter) or the payment order (print_dastoor_pardakht) of the cheque
''' chosen in info_print.
''' </summary>
Public Class print_selection
    ' The keys of cheque_list's items, in the same order.
    Public ReadOnly cheque_keys() As String = {"saderat1", "saderat2", "t_saderat1", "melli1", "melli2", "melli3", "melli4", "melat1", "melat2", "melat3", "mehr1", "mehr2", "tejarat1", "tejarat2", "sepah1", "sepah2", "sepah3", "sepah4", "refah1", "refah2", "maskan1", "maskan2", "keshavarzi1", "keshavarzi2", "keshavarzi3", "parsian1", "sanat_va_madan1", "ansar1", "miqat1", "pasargad1", "pasargad2", "postbank1", "d1", "d2", "p1", "p2"}

    ''' <summary>
    ''' The new cheque kinds take the names new_cheq_stt saved for them (slots 30 to 37 of "ch_v2010"); the chosen kind is
    ''' selected again.
    ''' </summary>
    Public Sub list_loader()
        Dim n As Integer = Array.IndexOf(cheque_keys, "d1")
        For k As Integer = 0 To 3
            Dim main_text As String = major.sett_reader2_all(30 + 2 * k, "ch_v2010")
            Dim sub_text As String = major.sett_reader2_all(31 + 2 * k, "ch_v2010")
            If main_text <> "" Then cheque_list.Items(n + k) = main_text & If(sub_text = "", "", " - " & sub_text)
        Next
        cheque_list.SelectedIndex = Array.IndexOf(cheque_keys, major_me.selected_check_read(soft_title))
    End Sub

    Private Sub print_selection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        list_loader()
    End Sub

    ''' <summary>
    ''' The chosen kind is kept for the layout screens and the preview; a new kind is also the one new_cheq_stt edits
    ''' (slot 29).
    ''' </summary>
    Private Sub cheque_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cheque_list.SelectedIndexChanged
        If cheque_list.SelectedIndex = -1 Then Exit Sub
        Dim key As String = cheque_keys(cheque_list.SelectedIndex)
        major_me.selected_check_write(key, soft_title)
        If key = "d1" Or key = "d2" Or key = "p1" Or key = "p2" Then major.sett_writer2_all(29, key, "ch_v2010")
        main.selected_check_main_page.Text = info_print.bank_name()
    End Sub

    Private Function cheque_chosen() As Boolean
        If cheque_list.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع چک انتخاب نشده است", MsgBoxStyle.Information, "")
            Return False
        End If
        Return True
    End Function

    Private Sub preview_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preview_butt.Click
        If Not cheque_chosen() Then Exit Sub
        major.show_hide_progress(1)
        Try
            preview_form.sp_adder(info_print.Cyvoro3, info_print.Cyvoro3.info_print, info_print.DataGridView1, info_print.InfoBindingSource, info_print.Cyvoro2.info)
        Catch ex As Exception
            major.msg(ex.Message)
        End Try
        major.show_hide_progress(2)
        preview_form.Show()
        preview_form.BringToFront()
    End Sub

    Private Sub letter_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles letter_butt.Click
        print_letter.ShowDialog()
    End Sub

    Private Sub dastoor_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dastoor_butt.Click
        print_dastoor_pardakht.ShowDialog()
    End Sub

    Private Sub new_cheq_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_cheq_butt.Click
        If Not cheque_chosen() Then Exit Sub
        If cheque_list.SelectedIndex < Array.IndexOf(cheque_keys, "d1") Then
            cheque_setting.ShowDialog()
        Else
            new_cheq_stt.ShowDialog()
        End If
    End Sub

    Private Sub print_selection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                preview_butt_Click(sender, e)
            Case Keys.F3
                letter_butt_Click(sender, e)
            Case Keys.F4
                dastoor_butt_Click(sender, e)
            Case Keys.F5
                new_cheq_butt_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
End Class
