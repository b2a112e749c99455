' Lists the cheques due from the working date to a configurable number of days ahead. From that
' list the user can change a cheque's status, print the list, open the settings dialog or play a
' tutorial. Loading fills the info table and restores the grid layout, and closing saves the
' layout under the same form-name key.
Imports public_objects
Imports olampus_ns

Public Class today_moed_show

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any error while saving the layout is swallowed, so the form still closes.
            major.grid_sett_saver(Me.InfoDataGridView, Me.Name)
        Catch ex As Exception

        End Try
        Try
            Me.Dispose()
        Catch ex As Exception
            Me.Dispose()
        End Try
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The cheques due from the working date to as many days ahead as setting_moed keeps.
            InfoTableAdapter.FillBy_date_date(Cyvoro2.info, major.current_date_read(soft_title), major.date_add(major.current_date_read(soft_title), Val(major.form_stt_reader("setting_moed", "NumericUpDown1", "3", "forms_stt.mdf"))))
            ' The layout is restored only after the fill, and it uses the same Me.Name key that
            ' closing saves under.
            major.grid_sett_loader(Me.InfoDataGridView, Me.Name, Cyvoro2.info, True, Me.InfoBindingSource)
            ' N0 shows whole numbers with group separators, so 1500000 displays as 1,500,000 under
            ' a comma-grouping culture.
            Me.InfoDataGridView.Columns("price").DefaultCellStyle.Format = "N0"
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.InfoDataGridView.Rows.Count = 0 Then
            MsgBox("کاربر گرامی :ابتدا چک مورد نظر را انتخاب نمایید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Try
            cheque_current_state.Tag = Me.num_TextBox1.Text
            cheque_current_state.ShowDialog()
            ' If no row matches the number, FindBynum returns Nothing and setting the item throws,
            ' which the Catch reports.
            Me.Cyvoro2.info.FindBynum(Val(Me.num_TextBox1.Text)).Item("statuss") = cheque_current_state.st
            cheque_current_state.Dispose()
            ' AcceptChanges marks the edited row unchanged in the in-memory table only.
            Me.Cyvoro2.info.AcceptChanges()
        Catch ex As Exception
            major.msg(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.InfoDataGridView.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim frm2 As New print_select
        ' The Tag packs '@'-separated fields, starting with the table name and a filter, for
        ' print_select to parse.
        frm2.Tag = Cyvoro2.info.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ لیست مشخصات چک ها @p@" & public_objects.major.version_permission_enabler(4).ToString & "vch_2012_4"
        ' The grid data is written to XML before the print dialog opens.
        Call public_objects.major.grid_print_data_to_xml(Cyvoro2, Cyvoro2.info.TableName)
        Call public_objects.major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")
        frm2.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The form is hidden first because ShowDialog throws on a form that is already visible.
        setting_moed.Hide()
        setting_moed.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1002\p9p_2_8_moed_cheque.wmv"))
    End Sub
End Class
