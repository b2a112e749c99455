' Lists customers whose stored birth date contains a chosen Persian month and day, then prints
' that list or queues birthday SMS messages to them. On load it restores the grid layout and
' preselects today's Persian day and month, and on closing it saves the layout. The filter button
' fills the shared Cyvoro.info table, which the print handlers and SMS menu items all read, so a
' search or full reload must run before they have rows. Printing passes its settings to the print
' form as one '@'-separated string in its Tag.
Imports System.Windows.Forms
Imports System.Globalization
Imports public_objects.major
Public Class customer_bdate_sendsms
    Private Sub search_print_customer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Errors while restoring the layout are ignored, so the form still opens.
            grid_sett_loader(DataGridView1, Me.Name, Cyvoro.info, True, InfoBindingSource)
        Catch ex As Exception

        End Try

        main.msg_panelPanel3.Hide()

        Try
            Dim pc As New PersianCalendar
            Dim dayy As Integer = pc.GetDayOfMonth(Now.Date)
            ' Entry zero stands for day 1, so on Persian day 15 the index is 14; the same variable
            ' then holds the month, so month 7 gives index 6. An out-of-range index throws and is
            ' swallowed, leaving the combos as they were.
            ComboBox_dayy.SelectedIndex = dayy - 1
            dayy = pc.GetMonth(Now.Date)

            ComboBox_month.SelectedIndex = dayy - 1
        Catch ex As Exception

        End Try
    End Sub

  
    Private Sub گزارشهایدلخواهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشهایدلخواهToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim fr As New olampus_ns.print_select
        Dim first_tr As String = "تاریخ گزارش: " & current_date_read("olampus")
        Dim second_tr As String = "ساعت چاپ: " & Format(Now(), "HH:mm:ss")
        Dim third_tr As String = "نام کاربر: " & current_user_read("olampus")
        ' Fields in order: table name, the literal num<1100, connection string, report title, p, a
        ' permission value with 37 appended, the date, time and user lines, True, and the sort
        ' order ASC,num.
        fr.Tag = Cyvoro.info.TableName & "@num<1100@" & My.Settings.mainConnectionString & _
     "@ مشخصات اعضاء @p@" & version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & first_tr & "@" & second_tr & "@" & third_tr & "@" & True.ToString & "@" & "ASC,num"


        ' The grid data is written to XML before the print dialog opens.
        grid_print_data_to_xml(Cyvoro, Cyvoro.info.TableName())
        sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        fr.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reloads every row with no birth-date filter.
        Me.InfoTableAdapter.Fill(Me.Cyvoro.info)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        button_context_menu(Button2, sms_send_menu)
    End Sub

    ' The print button's click prints the list; its right button opens print_strip.
    Private Sub Button4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseUp
        If e.Button = MouseButtons.Right Then button_context_menu(Button4, print_strip)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim fr As New olampus_ns.print_select
        Dim first_tr As String = "تاریخ گزارش: " & current_date_read("olampus")
        Dim second_tr As String = "ساعت چاپ: " & Format(Now(), "HH:mm:ss")
        Dim third_tr As String = "نام کاربر: " & current_user_read("olampus")
        ' Same settings string as the menu item above; only the report title differs.
        fr.Tag = Cyvoro.info.TableName & "@num<1100@" & My.Settings.mainConnectionString & _
     "@ لیست مشخصات مشتریان @p@" & version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37" & "@" & first_tr & "@" & second_tr & "@" & third_tr & "@" & True.ToString & "@" & "ASC,num"


        grid_print_data_to_xml(Cyvoro, Cyvoro.info.TableName())
        sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")

        fr.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Or evaluates both tests; either combo left unselected stops the search.
        If ComboBox_dayy.SelectedIndex = -1 Or ComboBox_month.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی : ماه و روز تولد صحیح نیست", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim target As String
        ' Month 07 and day 15 give the pattern %/07/15%, so the combo text must match the digits
        ' stored in the birth date.
        target = "/" & ComboBox_month.Text & "/" & ComboBox_dayy.Text
        Me.InfoTableAdapter.FillBy_bdate(Me.Cyvoro.info, "%" & target & "%")

    End Sub

    Private Sub ارسالپیامکبهجدولبالاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهجدولبالاToolStripMenuItem.Click
        Dim q As New Dictionary(Of String, String)
        Dim id As Integer
        Dim group_program As New olampus_ns.group_sending_program
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : مشترکی برای ارسال پیامک وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Try
            ' Each row is read again from the database by num, so the queued messages use stored
            ' columns rather than what the grid shows.
            For Each row As DataRow In Cyvoro.info

                ' The num value is converted to a double and then narrowed into the Integer id.
                id = dt_compute_to_double(row("num"))
                q = sql_dic_return_query(Cyvoro.info.TableName, Cyvoro.info.TableName & ".*", "num=" & id.ToString, My.Settings.mainConnectionString, 0)

                ' Each entry uses country code 98 and a birthday greeting followed by the company
                ' name.
                sms_list_adder(row("num"), q("f_name"), q("l_name"), q("num"), 98, q("mobile"), "تولدتان مبارک" & vbNewLine & company_name_read("olampus"), current_date_read("olampus"), "ارسال به اعضاء در تاریخ : " & current_date_read("olampus"), q("group_name"), Val(q("group_code")), My.Settings.mainConnectionString)


            Next row

            ' The list is saved only after the loop, before the group sending dialog opens; an
            ' exception skips both and shows the error instead.
            sms_xml_saver()

            group_program.Tag = "ارسال به اعضاء در تاریخ : " & current_date_read("olampus")
            group_program.ShowDialog()
        Catch ex As Exception
            msg(ex.ToString)
        End Try
    End Sub

    Private Sub ارسالپیامکبهردیفانتخابیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهردیفانتخابیToolStripMenuItem.Click
        ' This checks the table's rows, not the grid's.
        If Cyvoro.info.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : مشترکی برای ارسال پیامک وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim sms_sender As New olampus_ns.unit_sms_sender
        If moblie_lbl.Text <> "" Then
            ' The Tag is mobile@message; Val drops a leading zero, so 09121234567 becomes
            ' 9121234567.
            sms_sender.Tag = Val(moblie_lbl.Text).ToString & "@" & "تولدتان مبارک" & vbNewLine & company_name_read("olampus")
        End If

        ' Shown non-modally, so this form stays usable.
        sms_sender.Show()
        sms_sender.BringToFront()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1003\p14p_2_14_input_data_happy_birthday_sms.wmv"))
    End Sub
End Class
