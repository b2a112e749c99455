' A form that lists the check_st_list rows for the check code read from Val(Me.Tag), with the
' grid's saved settings applied on load and saved again on close. Pressing Escape closes the form.
' The print button exports the table and opens a print_select dialog configured through its Tag.
' Clicking column 0 deletes a row through the separate adapter ta, then reloads the grid through
' Check_st_listTableAdapter.
Imports public_objects

Public Class daste_cheque_paper_list
    ''' <summary>
    ''' Used only for the delete query, while filling goes through Check_st_listTableAdapter.
    ''' </summary>
    Private ta As New cyvoro2TableAdapters.dase_check_listTableAdapter

    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception

        End Try
        ' This is a separate Try, so disposal still runs when saving the grid settings throws.
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        show_hide_progress(1)
        Try
            grid_sett_loader(DataGridView1, Me.Name, Cyvoro2.check_st_list, True, Check_st_listBindingSource)
        Catch ex As Exception

        End Try
        Try
            ' Val keeps only a leading number, so a Tag of "12abc" loads code 12, and an empty or
            ' non-numeric Tag loads code 0.
            Check_st_listTableAdapter.FillBy_check_code(Cyvoro2.check_st_list, Val(Me.Tag))
            Me.DataGridView1.Columns("del_col").DisplayIndex = 0
        Catch ex As Exception
            msg(ex.ToString)
            show_hide_progress(2)
        End Try
        show_hide_progress(2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim list_print As New olampus_ns.print_select
        With list_print
            ' The print parameters are joined with "@" in a fixed order and passed to the dialog
            ' through its Tag.
            .Tag = Cyvoro2.check_st_list.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ لیست برگه های دسته چک ها @p@" & version_permission_enabler(4).ToString & "@" & "vch_2012_4"
        End With
        ' The table is exported before the dialog is shown.
        grid_print_data_to_xml(Cyvoro2, Cyvoro2.check_st_list.TableName)
        sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")
        list_print.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            ' RowIndex is -1 for header clicks, so those clicks are ignored.
            If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then 'del btn
                ' The status and the row number are read from labels, not from e.RowIndex.
                If ch_status_lbl.Text <> "صادر نشده" Then
                    MsgBox("فقط چک های صادر نشده را می توانید حذف کنید", MsgBoxStyle.Information)
                    Exit Sub
                End If
                If MsgBox("آیا مطمئن هستید می خواهید این ردیف را حذف نمایید؟", MsgBoxStyle.OkCancel, "هشدار") = MsgBoxResult.Ok Then
                    ' The grid is reloaded only when the delete reports at least one affected row.
                    If ta.DeleteQuery1_num(Val(num_lbl.Text)) > 0 Then
                        MsgBox("ردیف مورد نظر با موفقیت حذف شد", MsgBoxStyle.Information)
                        Check_st_listTableAdapter.FillBy_check_code(Cyvoro2.check_st_list, Val(Me.Tag))
                    End If
                End If
            End If
        Catch ex As Exception
            msg(ex.ToString)
        End Try
    End Sub
End Class
