' Prints and edits two payment-order report layouts, both built from the info table and a bank
' lookup, and stores the manager name and signature text in settings. Button1 and Button2 each
' refill Cyvoro2.info by the number on info_print and put the bank lookup result into the first
' row's "start" column. Each then binds a freshly loaded layout and opens a preview. The load
' handler and Button3 share settings keys 5 and 6 under "ch_v2010".
Imports zaltatra.public_objects
Imports zaltatra.public_objects.major
Public Class print_dastoor_pardakht

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim da As New dastoor_pardakht1
        show_hide_progress(1)
        Try
            ' Val gives 0 for empty or non-numeric text and reads only the leading number, so
            ' "12a" fills by 12.
            Me.InfoTableAdapter.Fillby_num(Me.Cyvoro2.info, Val(info_print.NumTextBox.Text))
            Dim bank_name As String = Bank_infoTableAdapter.fillby_jari_number(Val(info_print.Bank_codeTextBox.Text))
            ' With no matching row, Rows(0) throws. The Catch then calls show_hide_progress(2) and
            ' shows the exception text, so no preview opens.
            Cyvoro2.info.Rows(0)("start") = bank_name
            ' Marks the overwritten "start" value as unchanged, so the table holds no pending
            ' edit.
            Cyvoro2.info.AcceptChanges()
            da.LoadLayout(pathh("\data\rep\dastoor_pardakht1.repx"))
            da.DataSource = Cyvoro2
            da.company_name.Text = company_name_read(soft_title)
            ' The amount is read from info_print, not from the filled row, so both must refer to
            ' the same order.
            da.price_horoof.Text = Adad(Val(info_print.PriceTextBox.Value)).ToString & " ریال"
            da.price_addadd.Text = format_number(info_print.PriceTextBox.Value).ToString
            show_hide_progress(2)
            da.ShowPreviewDialog()
        Catch ex As Exception
            show_hide_progress(2)
            msg(ex.ToString)
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim da As New dastoor_pardakht2
        show_hide_progress(1)
        Try
            Me.InfoTableAdapter.Fillby_num(Me.Cyvoro2.info, Val(info_print.NumTextBox.Text))
            Dim bank_name As String = Bank_infoTableAdapter.fillby_jari_number(Val(info_print.Bank_codeTextBox.Text))
            Cyvoro2.info.Rows(0)("start") = bank_name
            Cyvoro2.info.AcceptChanges()
            da.LoadLayout(pathh("\data\rep\dastoor_pardakht2.repx"))
            da.DataSource = Cyvoro2
            da.company_name.Text = company_name_read(soft_title)
            ' Unlike the first layout, this one sets no price_addadd label. Instead it takes the
            ' manager fields as typed on this form, whether or not they were saved.
            da.price_horoof.Text = Adad(Val(info_print.PriceTextBox.Value)) & " ریال"
            da.manager_name.Text = manager_name.Text
            da.manager_sign.Text = manager_sign.Text
            show_hide_progress(2)
            da.ShowPreviewDialog()
        Catch ex As Exception
            show_hide_progress(2)
            msg(ex.ToString)
        End Try
    End Sub

    Private Sub print_selection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F4 and F5 run the same handlers as the two print buttons. F2, F3 and F6 do nothing.
        Select Case e.KeyCode
            Case Keys.F2
            Case Keys.F3
            Case Keys.F4
                Me.Button1_Click(sender, e)
            Case Keys.F5
                Me.Button2_Click(sender, e)
            Case Keys.F6
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub


    Private Sub print_selection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any failure reading the settings is swallowed, so the fields keep their designer
            ' text.
            Me.manager_name.Text = sett_reader2_all(5, "ch_v2010")
            Me.manager_sign.Text = sett_reader2_all(6, "ch_v2010")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim rep As New dastoor_pardakht1
        Dim lkf As New DevExpress.LookAndFeel.UserLookAndFeel(rep)
        show_hide_progress(1)
        rep.LoadLayout(pathh("\data\rep\dastoor_pardakht1.repx"))
        ' The designer opens the layout file itself, so edits made there change what Button1 later
        ' loads.
        rep.ShowDesigner(lkf, DevExpress.XtraReports.UserDesigner.DesignDockPanelType.FieldList)
        show_hide_progress(2)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' These writes use the same keys (5, 6) that the load handler reads, so saved values
            ' return when the form next opens.
            sett_writer2_all(5, manager_name.Text, "ch_v2010")
            sett_writer2_all(6, manager_sign.Text, "ch_v2010")
            save_dialoge.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim rep As New dastoor_pardakht2
        Dim lkf As New DevExpress.LookAndFeel.UserLookAndFeel(rep)
        show_hide_progress(1)
        rep.LoadLayout(pathh("\data\rep\dastoor_pardakht2.repx"))
        rep.ShowDesigner(lkf, DevExpress.XtraReports.UserDesigner.DesignDockPanelType.FieldList)
        show_hide_progress(2)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Lpath As String = pathh("\data\help\movie\data\tutorial\1002\p4p_2_4_1_edit_dastoore_pardakht.wmv")
        movie_player(Lpath)
    End Sub
End Class
