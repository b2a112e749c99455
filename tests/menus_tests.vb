' Every item of main's menus opens its screen, as a user would click it: a net for the start of every job.
Public Class menus_tests

    ' What a dialog shows: its kind, its title and a message box's text.
    Private Shared Function dialog_text(ByVal f As Form) As String
        ' Joins the form's type name, its caption and, for a message box, its text, so a fault
        ' line tells which dialog appeared.
        Return f.GetType().Name & " " & f.Text & If(ui.is_message_box(f), " " & ui.box_text(f), "")
    End Function

    ' A fund with a cash box, a group, a member with a deposit, a loan kind and a bank: each screen loads its rows.
    <Fact>
    Public Sub every_menu_item_opens_its_screen_without_error()
        ui.fresh_db("main")
        ' Puts one row in each table the screens read, so every screen opens on data.
        ui.run_sql("INSERT OR REPLACE INTO sandoq (num, sandoq_name, first_cash, first_mojoodi_date) VALUES (1001, 'صندوق مرکزی', 500000, '1398/01/01')",
            "INSERT OR REPLACE INTO group_register (num, name_group) VALUES (1001, 'عمومی')",
            "INSERT INTO info (num, f_name, l_name, group_code, st_account, open_date) VALUES (1, 'علی', 'احمدی', 1001, 'حساب باز', '1398/01/01')",
            "INSERT INTO givtake (num, account_num, date, amalkard, daryaft_sum, pardakht_sum, mandeh_hesab, sandoq_num, variz, bardasht) VALUES (1, 1, '1398/01/02', 'واریز', 200000, 0, 200000, 1001, 1, 0)",
            "INSERT INTO vam_type (num, vam_name, karmozd_percent, dirkard_mablaq) VALUES (1, 'ازدواج', 2, 0)",
            "INSERT INTO bank_info (num, bank_name, first_mojoodi, first_mojoodi_date) VALUES (1, 'ملی', 1000000, '1398/01/01')")
        Dim faults As New List(Of String)
        repeat_check.drawing_low(Sub()
            Dim m As New main()
            m.Show()
            Try
                ' The loop runs over a copy of the items, so a screen that changes the menu while
                ' open cannot break it; side_drop_menu is skipped.
                For Each top As ToolStripMenuItem In m.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).ToList()
                    If top Is m.side_drop_menu Then Continue For
                    For Each item As ToolStripItem In top.DropDownItems.Cast(Of ToolStripItem).ToList()
                        Dim dialogs As New List(Of String)
                        Try
                            ui.answering(Of Form)(Sub(f) dialogs.Add(dialog_text(f)), Sub()
                                                                                           ' DoEvents lets the clicked item's screen load
                                                                                           ' before the check that an MDI child is active.
                                                                                           item.PerformClick()
                                                                                           Application.DoEvents()
                                                                                           If m.ActiveMdiChild Is Nothing Then faults.Add(item.Text & ": no screen")
                                                                                           ' Each child is closed, so the next item starts with
                                                                                           ' no screen open.
                                                                                           For Each c As Form In m.MdiChildren
                                                                                               c.Close()
                                                                                           Next
                                                                                       End Sub)
                        Catch ex As Exception
                            ' An exception is recorded and the loop goes on, so one run lists
                            ' every failing item.
                            faults.Add(item.Text & ": " & ex.ToString())
                        End Try
                        ' Any dialog raised by the click counts as a fault and is reported with
                        ' its text.
                        If dialogs.Count > 0 Then faults.Add(item.Text & ": " & String.Join(" | ", dialogs))
                    Next
                Next
            Finally
                m.Close()
                ui.fresh_db("main")
            End Try
        End Sub)
        ' The failure message joins every fault, one per line.
        Assert.True(faults.Count = 0, String.Join(vbLf, faults))
    End Sub
End Class
