' Every item of main's menus opens its screen, as a user would click it: a net for the start of every job.
Public Class menus_tests

    Private Shared Sub sql(ByVal ParamArray text() As String)
        Using c As Odbc.OdbcConnection = public_objects.db_connection(zaltatra.My.MySettings.Default.mainConnectionString)
            c.Open()
            For Each s As String In text
                Call New Odbc.OdbcCommand(s, c).ExecuteNonQuery()
            Next
        End Using
    End Sub

    ' Mono's message box keeps its text in a field of its own.
    Private Shared Function dialog_text(ByVal f As Form) As String
        Dim field As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return f.GetType().Name & " " & f.Text & If(field Is Nothing, "", " " & CStr(field.GetValue(f)))
    End Function

    ' A fund with a cash box, a group, a member with a deposit, a loan kind and a bank: each screen loads its rows.
    <Fact>
    Public Sub every_menu_item_opens_its_screen_without_error()
        ui.fresh_db("main")
        sql("INSERT INTO sandoq (num, sandoq_name, first_cash, first_mojoodi_date) VALUES (1001, 'صندوق مرکزی', 500000, '1398/01/01')",
            "INSERT INTO group_register (num, name_group) VALUES (1001, 'عمومی')",
            "INSERT INTO info (num, f_name, l_name, group_code, st_account, open_date) VALUES (1, 'علی', 'احمدی', 1001, 'حساب باز', '1398/01/01')",
            "INSERT INTO givtake (num, account_num, date, amalkard, daryaft_sum, pardakht_sum, mandeh_hesab, sandoq_num, variz, bardasht) VALUES (1, 1, '1398/01/02', 'واریز', 200000, 0, 200000, 1001, 1, 0)",
            "INSERT INTO vam_type (num, vam_name, karmozd_percent, dirkard_mablaq) VALUES (1, 'ازدواج', 2, 0)",
            "INSERT INTO bank_info (num, bank_name, first_mojoodi, first_mojoodi_date) VALUES (1, 'ملی', 1000000, '1398/01/01')")
        Dim faults As New List(Of String)
        repeat_check.drawing_low(Sub()
            Dim m As New main()
            m.Show()
            Try
                For Each top As ToolStripMenuItem In m.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).ToList()
                    If top Is m.side_drop_menu Then Continue For
                    For Each item As ToolStripItem In top.DropDownItems.Cast(Of ToolStripItem).ToList()
                        Dim dialogs As New List(Of String)
                        Try
                            ui.answering(Of Form)(Sub(f) dialogs.Add(dialog_text(f)), Sub()
                                                                                           item.PerformClick()
                                                                                           Application.DoEvents()
                                                                                           If m.ActiveMdiChild Is Nothing Then faults.Add(item.Text & ": no screen")
                                                                                           For Each c As Form In m.MdiChildren
                                                                                               c.Close()
                                                                                           Next
                                                                                       End Sub)
                        Catch ex As Exception
                            faults.Add(item.Text & ": " & ex.ToString())
                        End Try
                        If dialogs.Count > 0 Then faults.Add(item.Text & ": " & String.Join(" | ", dialogs))
                    Next
                Next
            Finally
                m.Close()
                ui.fresh_db("main")
            End Try
        End Sub)
        Assert.True(faults.Count = 0, String.Join(vbLf, faults))
    End Sub
End Class
