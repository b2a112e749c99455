''' <summary>
''' Prints an income report for a date range, covering either all records or only those matching the
''' ComboBox1 selection when CheckBox2 is clear. The print handler fills Cyvoro.income, stops if no
''' rows come back, and otherwise writes the table to XML and opens an olampus_ns.print_select
''' dialog whose Tag carries the report settings. Escape closes the form, and F7 runs the same print
''' path as the button.
''' </summary>
Public Class income_print

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Ticking CheckBox3 locks both date boxes to a fixed start and the current date, while
        ' clearing it unlocks and empties them for manual entry.
        If CheckBox3.Checked = True Then
            from_date.Enabled = False
            to_date.Enabled = False
            from_date.Text = "1301/01/01"
            to_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
        Else
            from_date.Enabled = True
            to_date.Enabled = True
            from_date.Text = ""
            to_date.Text = ""
        End If
    End Sub

    Private Sub hazineh_print_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Any error from Dispose is swallowed, so closing the form never throws.
            Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F7
                f7print_button_Click(sender, e)
        End Select
    End Sub
    
    Private Sub f7print_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_button.Click
        Dim date1, date2, user_print_sub As String
        date1 = from_date.Text
        date2 = to_date.Text
        ' Progress is shown with 1 here, and each exit path below calls it with 2.
        public_objects.major.show_hide_progress(1)
        Try
            If CheckBox2.Checked = True Then
                ' When CheckBox2 is ticked, every record between the two dates is fetched;
                ' otherwise the records are narrowed by the ComboBox1 value, the only case in
                ' which CheckBox2_CheckedChanged leaves the combo enabled.
                IncomeTableAdapter.FillBy_date_all(Cyvoro.income, date1, date2)
            ElseIf CheckBox2.Checked = False Then
                IncomeTableAdapter.FillBy_moeen_date_all(Cyvoro.income, date1, date2, ComboBox1.SelectedValue)
            End If
        Catch ex As Exception
            public_objects.major.show_hide_progress(2)
            public_objects.major.msg(ex.ToString)
            Exit Sub
        End Try
        ' An empty result ends with an information message instead of opening the dialog.
        If Cyvoro.income.Rows.Count = 0 Then
            public_objects.major.show_hide_progress(2) : MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", vbInformation + vbOKOnly, "") : Exit Sub
        End If
        With New olampus_ns.print_select
            ' date1 and date2 are reused here as labelled captions.
            date1 = "از تاریخ:" + from_date.Text : date2 = "تا تاریخ:" + to_date.Text : user_print_sub = "نام کاربر: " + public_objects.major.current_user_read("olampus")
            ' Table name, connection string, title, permission flag, captions and sort order are
            ' joined into one @-separated string.
            .Tag = Cyvoro.income.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@" + "گزارش درآمد های انجام شده " + "@p@" + public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString + "37" + "@" + date1 + "@" + date2 + "@" + user_print_sub + "@" + "True" + "@" + "ASC,num"
            public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.income.TableName)
            public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
            public_objects.major.show_hide_progress(2) : .ShowDialog() : public_objects.major.show_hide_progress(2)
            .Dispose()
        End With
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            ComboBox1.Enabled = False
        Else
            ComboBox1.Enabled = True
        End If
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Hazineh_moeenTableAdapter.Fill(Cyvoro.hazineh_moeen, "d")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1009\p4p_5_4_daramad_print.wmv"))
    End Sub
End Class
