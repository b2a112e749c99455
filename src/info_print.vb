''' <summary>
''' A data-entry form for cheque records in the info table, with one bank selection that is shown as
''' a display name throughout. Records enter through a cycle that the main toolbar drives: the new
''' or edit step marks the buttons "new_edit", and the save or cancel step marks them "save_cancel".
''' The major helper module does the binding-source work and the button toggling. Function keys
''' repeat every toolbar button. Other forms reach the picker, payee and description controls
''' through the Friend members. Print, search, the bank list and the settings dialog are opened from
''' here.
''' </summary>
Public Class info_print
    ' Read by the pickers and the printing forms: the button bank_list_select enables (tagged with the chosen bank's
    ' code) and the account owner it writes, the cheques to print (preview_form), the payee's "in fact" and description boxes.
    Friend Button5 As New Button With {.Enabled = False}
    Friend acc_owner_tb As New TextBox
    Friend Cyvoro3 As New cyvoro3
    ''' <summary>
    ''' Gives the pickers and printing forms access to the designer's "in fact" box under a stable
    ''' Friend name.
    ''' </summary>
    Friend ReadOnly Property dar_vaghe_tb() As TextBox
        Get
            Return Dar_vagheTextBox
        End Get
    End Property
    ''' <summary>
    ''' Exposes the designer's TextBox5 as the description box for other forms.
    ''' </summary>
    Friend ReadOnly Property desc_tb() As TextBox
        Get
            Return TextBox5
        End Get
    End Property
    ''' <summary>
    ''' Maps the stored code of the selected bank to its display label, for example "tejarat2" gives
    ''' "تجارت-2". Codes with no case, and any read that throws, keep the default label. The
    ''' exception message is shown first.
    ''' </summary>
    Public Function bank_name() As String
        Dim bn As String = "تعیین نشده"
        Try
            ' The code is read per soft_title, so each configured program title can keep its own
            ' selected bank.
            Dim s As String = major.selected_check_read(soft_title)
            Select Case s
                Case "saderat1"
                    bn = "صادرات-1"
                    ' Exit Try leaves both the Select and the Try together and goes straight to
                    ' Return bn; with no Finally, nothing else runs.
                    Exit Try
                Case "saderat2"
                    bn = "صادرات-2"
                    Exit Try
                Case "t_saderat1"
                    bn = "توسعه صادرات-1"
                    Exit Try
                Case "melli1"
                    bn = "ملی-1"
                    Exit Try
                Case "melli2"
                    bn = "ملی-2"
                    Exit Try
                Case "melli3"
                    bn = "ملی-3"
                    Exit Try
                Case "melli4"
                    bn = "ملی-4"
                    Exit Try
                Case "melat1"
                    bn = "ملت-1"
                    Exit Try
                Case "melat2"
                    bn = "ملت-2"
                    Exit Try
                Case "melat3"
                    bn = "ملت-3"
                    Exit Try
                Case "mehr1"
                    bn = "مهر-1"
                    Exit Try
                Case "mehr2"
                    bn = "مهر-2"
                    Exit Try
                Case "tejarat1"
                    bn = "تجارت-1"
                    Exit Try
                Case "tejarat2"
                    bn = "تجارت-2"
                    Exit Try
                Case "sepah1"
                    bn = "سپه-1"
                    Exit Try
                Case "sepah2"
                    bn = "سپه-2"
                    Exit Try
                Case "sepah3"
                    bn = "سپه-3"
                    Exit Try
                Case "sepah4"
                    bn = "سپه-4"
                    Exit Try
                Case "refah1"
                    bn = "رفاه-1"
                    Exit Try
                Case "refah2"
                    bn = "رفاه-2"
                    Exit Try
                Case "maskan1"
                    bn = "مسکن-1"
                    Exit Try
                Case "maskan2"
                    bn = "مسکن-2"
                    Exit Try
                Case "keshavarzi1"
                    bn = "کشاورزی-1"
                    Exit Try
                Case "keshavarzi2"
                    bn = "کشاورزی-2"
                    Exit Try
                Case "keshavarzi3"
                    bn = "کشاورزی-3"
                    Exit Try
                Case "parsian1"
                    bn = "پارسیان-1"
                    Exit Try
                Case "sanat_va_madan1"
                    bn = "صنعت و معدن-1"
                    Exit Try
                Case "ansar1"
                    bn = "انصارالمجاهدین-1"
                    Exit Try
                Case "miqat1"
                    bn = "میقات-1"
                    Exit Try
                Case "pasargad1"
                    bn = "پاسارگاد-1"
                    Exit Try
                Case "pasargad2"
                    bn = "پاسارگاد-2"
                    Exit Try
                Case "postbank1"
                    bn = "پست بانک-1"
                    Exit Try
            End Select
        Catch ex As Exception
            major.msg(ex.Message)
        End Try
        Return bn

    End Function


    ''' <summary>
    ''' Maps F1–F8, F11, F12 and Escape to the same handlers the buttons use. F2–F6 fire only when
    ''' their button is enabled, so a key cannot skip the button state machine.
    ''' </summary>
    Private Sub info_print_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                SimpleButton1_Click(sender, e)
            Case Keys.F2
                If new_butt.Enabled = True Then new_butt_Click(sender, e)
            Case Keys.F3
                If edit_butt.Enabled = True Then edit_butt_Click(sender, e)
            Case Keys.F4
                If delete_butt.Enabled = True Then delete_butt_Click(sender, e)
            Case Keys.F5
                If save_butt.Enabled = True Then save_butt_Click(sender, e)
            Case Keys.F6
                If cancel_butt.Enabled = True Then cancel_butt_Click(sender, e)
            Case Keys.F7
                print_button_Click(sender, e)
            Case Keys.F8
                search_button_Click(sender, e)
            Case Keys.Up
                ' The arrow keys move between records only while new_butt is disabled.
                If new_butt.Enabled = False Then InfoBindingSource.MovePrevious()
            Case Keys.Down
                If new_butt.Enabled = False Then InfoBindingSource.MoveNext()
            Case Keys.F11
                SimpleButton2_Click(sender, e)
            Case Keys.F12
                SimpleButton3_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
        ' This runs after every key, including Escape after Close has been called. It receives the
        ' panel, the focused control and a white and light-yellow colour pair.
        major.foco(e, main_panel, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The bank_info table is filled before anything reads Cyvoro2.
        Bank_infoTableAdapter.Fill(Cyvoro2.bank_info)

        Try
            ' Begins in the cancelled state. If that fails, any pending row changes are discarded
            ' so the form does not open half-edited.
            major.cancelbutt(InfoBindingSource, Cyvoro2.info)
        Catch ex As Exception
            major.msg(ex.ToString)
            Cyvoro2.info.RejectChanges()
        End Try
        ' Errors here are swallowed. A failure in lang_changer skips the main-page bank label and
        ' the FireOnAnyChange setting.
        Try
            major.lang_changer(soft_title)
            main.selected_check_main_page.Text = bank_name().ToString
            PriceTextBox.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange
        Catch ex As Exception

        End Try

        soft_version(Button1)
    End Sub

    Private Sub new_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_butt.Click
        ' GetValueOrDefault turns a null maximum, such as on an empty table, into 0 before it is
        ' handed to newbutt with 1001.
        Dim i As Integer = InfoTableAdapter.max_num().GetValueOrDefault()
        major.newbutt(InfoBindingSource, Cyvoro2.info, TextBox1, i, 1001)
        major.butt_show_hide_uni(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, main_panel, True, "new_edit")
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        bank_name_tb.Text = bank_name()
        ' With a different value set first, resetting to 0 always counts as a change. ValueChanged
        ' then refreshes the amount-in-words box even if the old value was already 0.
        PriceTextBox.Value = 10000000000
        PriceTextBox.Value = 0
        soft_version(Button1)
        date_box.Focus()
    End Sub

    Private Sub edit_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_butt.Click
        Try
            ' Stops editing on an empty table. The surrounding Try ignores any failure of this
            ' check and carries on into edit mode.
            If Cyvoro2.info.Rows.Count = 0 Then
                MsgBox("اطلاعاتی برای اصلاح وجود ندارد", MsgBoxStyle.Information, "")
                Exit Sub
            End If
        Catch ex As Exception

        End Try
        major.butt_show_hide_uni(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, main_panel, True, "new_edit")
        major.editbutt(InfoBindingSource, Cyvoro2.info)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)

        soft_version(Button1)
    End Sub

    Private Sub delete_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete_butt.Click
        If Cyvoro2.info.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' The dialog offers only Yes or No, so anything other than No means Yes.
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") <> vbNo Then
            major.deletebutt_uni(InfoBindingSource, Cyvoro2.info, delete_butt)
            major.butt_show_hide_uni(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, main_panel, True, "new_edit")
        End If
        soft_version(Button1)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            print_guide.PictureBox1.Image = My.Resources.cheque_print
            print_guide.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        major.show_hide_progress(1)
        Try
            ' F12: reloads every info row, replacing what is in Cyvoro2.info. Progress steps 1 and
            ' 2 wrap the load so the indicator still closes on error.
            InfoTableAdapter.Fill(Cyvoro2.info)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        major.show_hide_progress(1)
        Try
            ' F11: loads only the rows for the current date that major reports for this
            ' soft_title.
            Dim current_date As String = major.current_date_read(soft_title)
            InfoTableAdapter.FillBy_current_date(Cyvoro2.info, current_date)
        Catch ex As Exception
            major.msg(ex.Message)
        End Try
        major.show_hide_progress(2)
    End Sub

    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click
        major.show_hide_progress(1)
        Try
            ' Saving happens only while AllowNew is set. Otherwise the steps after the Try just
            ' reset the buttons and user info.
            If InfoBindingSource.AllowNew = True Then

                ' EndEdit commits the bound controls' pending edit into the row. Without it,
                ' GetChanges would not see the last typed values.
                InfoBindingSource.EndEdit()

                If Cyvoro2.info.GetChanges Is Nothing = False Then

                    ' Update writes the inserts, edits and deletes to the database. AcceptChanges
                    ' then clears the row states so the next save does not send them again.
                    InfoTableAdapter.Update(Cyvoro2.info)
                    Cyvoro2.info.AcceptChanges()
                    save_dialoge.ShowDialog()

                Else
                    ' With nothing to save, pending edits are discarded and the user is told the
                    ' save failed.
                    Cyvoro2.info.RejectChanges()
                    MessageBox.Show("کاربر گرامی:به دلیل مشکل نامعلوم قادر به ذخیره اطلاعات نیستم.لطفا مجدادا تلاش نمایید")
                    Exit Try
                End If
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

100:    major.butt_show_hide_uni(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, main_panel, True, "save_cancel")

        ' Runs after success, failure or an exception alike, so the form always returns to browse
        ' mode. Further key-driven saves are then blocked until new or edit runs again.
        InfoBindingSource.AllowNew = False
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        major.show_hide_progress(2)

    End Sub

    Private Sub cancel_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_butt.Click
        ' The buttons are switched back before cancelbutt discards the edit, in the same order
        ' save uses.
        major.butt_show_hide_uni(new_butt, True, edit_butt, True, delete_butt, True, save_butt, True, cancel_butt, True, main_panel, True, "save_cancel")
        major.cancelbutt(InfoBindingSource, Cyvoro2.info)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            bank_info.Show()
            bank_info.BringToFront()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PriceTextBox_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceTextBox.ValueChanged
        Try
            ' Writes the amount in words with the rial suffix. Val turns the control's value into
            ' a number for Adad. If that throws, the previous words stay in place.
            TextBox2.Text = major.Adad(Val(PriceTextBox.Value)) & " ریال "
        Catch ex As Exception

        End Try
    End Sub

    Private Sub print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
        ' With main set as MDI parent, the print chooser opens as a child window. BringToFront
        ' raises it when it is already open.
        print_selection.MdiParent = main
        print_selection.Show()
        print_selection.BringToFront()
    End Sub

    Private Sub search_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_button.Click
        ' The search form opens the same way, as an MDI child of main brought to the front.
        search.MdiParent = main
        search.Show()
        search.BringToFront()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            cheque_setting.ShowDialog()
        Catch ex As Exception
            major.msg(ex.Message)
        End Try

    End Sub
    ' The payee and bank pickers (cu_arch_list_select, bank_list_select) fill this form's boxes: a double click on the
    ' payee's or the bank's name opens them.
    Private Sub girandeh_name_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles girandeh_name.DoubleClick
        ' ShowDialog throws on a form that is already visible, so an open picker is closed first.
        ' The "inn" tag is set for the picker to read.
        If cu_arch_list_select.Visible Then cu_arch_list_select.Close()
        cu_arch_list_select.Tag = "inn"
        cu_arch_list_select.ShowDialog()
    End Sub

    Private Sub bank_name_tb_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles bank_name_tb.DoubleClick
        ' The bank picker is also closed if open before being shown modally. It fills the bank box
        ' and enables Button5.
        If bank_list_select.Visible Then bank_list_select.Close()
        bank_list_select.ShowDialog()
    End Sub
End Class
