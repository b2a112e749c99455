' The cheque-printing module's own helpers (new_cheq_stt, preview_form, print_selection): the cheque kind chosen for
' printing and the endorsement text, kept in data\setting.ini (section "olampus") beside the program's other settings,
' and the cheque-kind list of print_selection.
Module major_me

    ' The cheque kind (saver.pic_loader's key) chosen in print_selection, kept where major.selected_check_read reads it.
    Public Function selected_check_read(ByVal key As String) As String
        Return major.selected_check_read(key)
    End Function

    Public Sub selected_check_write(ByVal value As String, ByVal key As String)
        major.setting_ini().Write("olampus", "selected_check", value)
    End Sub

    ' The endorsement text printed on the back of the cheque (preview_form's TextBox1).
    Public Function posht_nevisi_text_read(ByVal key As String) As String
        Return major.setting_ini().Read("olampus", "posht_nevisi", "")
    End Function

    Public Sub posht_nevisi_text_write(ByVal text As String, ByVal key As String)
        major.setting_ini().Write("olampus", "posht_nevisi", text)
    End Sub

    ' Reloads print_selection's cheque list (the new cheque kinds take their captions from new_cheq_stt's slots) when
    ' it is open.
    Public Sub menu_data_loader()
        If My.Forms.print_selection Is Nothing OrElse My.Forms.print_selection.IsDisposed Then Exit Sub
        My.Forms.print_selection.list_loader()
    End Sub
End Module
