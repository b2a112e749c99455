' Windows Forms screen that prints expense records for a date range, an expense type and either
' one chosen account or all of them. Loading the form selects the first expense type, which in
' turn loads the account list for that type. Clicking print or pressing F7 fills the expense table
' through the table adapter, stops if no rows came back, and otherwise packs the report settings
' into the print dialog's Tag, writes the table to XML and shows that dialog modally.
Imports Stimulsoft.Report


Public Class hazineh_print

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            from_date.Enabled = False
            to_date.Enabled = False
            ' Ticking the box locks both date fields, with the start fixed to a constant early
            ' date and the end set to today's date from the shared helper; unticking clears them
            ' for manual entry.
            from_date.Text = "1301/01/01"
            to_date.Text = public_objects.major.current_date_read(public_objects.soft_title)
        Else
            from_date.Enabled = True
            to_date.Enabled = True
            from_date.Text = ""
            to_date.Text = ""
        End If
    End Sub

    Private Sub hazineh_print_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any exception from disposing while the form closes is swallowed, so closing never
            ' surfaces an error.
            MyBase.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub me_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F7
                ' F7 runs the same routine as the print button, passing on the key event
                ' arguments.
                Call f7print_button_Click(sender, e)

        End Select
    End Sub

    Private Sub f7print_button_Click(sender As Object, e As EventArgs) Handles print_button.Click
        Dim oran As String
        oran = from_date.Text
        Dim qoran As String
        qoran = to_date.Text

        ' Called with 1 before the queries; the catch, the empty-table exit and the normal end
        ' each call it with 2.
        public_objects.major.show_hide_progress(1)
        Try
            If CheckBox2.Checked = True Then 'همه عناوین
                Select Case Hazineh_typeComboBox.SelectedIndex
                    Case 0 'جاری
                        ' Indexes 0 and 1 are sent as type 1 and 2, so picking the second entry
                        ' queries type 2; index 2 uses the query without a type filter, and any
                        ' other index runs no query, leaving the table's earlier rows.
                        Me.HazinehTableAdapter.FillBy_datee(Me.Cyvoro.hazineh, oran, qoran, Hazineh_typeComboBox.SelectedIndex + 1)
                    Case 1 'سرمایه ای
                        Me.HazinehTableAdapter.FillBy_datee(Me.Cyvoro.hazineh, oran, qoran, Hazineh_typeComboBox.SelectedIndex + 1)
                    Case 2 'تمام هزینه ها
                        Me.HazinehTableAdapter.FillBy_date_all(Me.Cyvoro.hazineh, oran, qoran)
                End Select

            End If
            If CheckBox2.Checked = False Then
                Select Case Hazineh_typeComboBox.SelectedIndex
                    Case 0
                        ' Same mapping as above, narrowed to the account selected in ComboBox1.
                        Me.HazinehTableAdapter.FillBy_moeen_code_date(Me.Cyvoro.hazineh, oran, qoran, ComboBox1.SelectedValue, Hazineh_typeComboBox.SelectedIndex + 1)
                    Case 1
                        Me.HazinehTableAdapter.FillBy_moeen_code_date(Me.Cyvoro.hazineh, oran, qoran, ComboBox1.SelectedValue, Hazineh_typeComboBox.SelectedIndex + 1)
                    Case 2
                        Me.HazinehTableAdapter.FillBy_moeen_date_all(Me.Cyvoro.hazineh, oran, qoran, ComboBox1.SelectedValue)
                End Select

            End If
        Catch ex As Exception
            public_objects.major.show_hide_progress(2)
            public_objects.major.msg(ex.ToString)
            Exit Sub
        End Try
        '////////////چاپ/////////
        If (Cyvoro.hazineh).Rows.Count = 0 Then
            ' An empty result hides progress and exits with a message instead of opening an empty
            ' print dialog.
            public_objects.major.show_hide_progress(2)
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim print_select_int As New olampus_ns.print_select()
        ' The date variables are reused here as labelled captions for the report header.
        oran = "از تاریخ:" & from_date.Text
        qoran = "تا تاریخ:" & to_date.Text

        Dim user_name As String = "نام کاربر: " & public_objects.major.current_user_read("olampus")
        Dim title_name As String = "گزارش هزینه های انجام شده "

        ' Fields are joined with "@" in a fixed order, and the permission result has "37" appended
        ' with no separator, giving for example "True37"; an "@" inside any value would shift the
        ' later fields.
        print_select_int.Tag = Cyvoro.hazineh.TableName + "@num<1100@" & My.Settings.mainConnectionString & "@" & _
            title_name & "@p@" & public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString & "37@" & oran & "@" & _
            qoran & "@" & user_name & "@" & "True@ASC,num"

        ' The table is written to XML before the dialog opens.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.hazineh.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        public_objects.major.show_hide_progress(2)
        print_select_int.ShowDialog()
        public_objects.major.show_hide_progress(2)
        print_select_int.Dispose()
    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            ComboBox1.Enabled = False
        Else
            ComboBox1.Enabled = True
        End If
    End Sub

    Private Sub hazineh_print_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Setting the index raises SelectedIndexChanged, so the account list is filled on load.
        Hazineh_typeComboBox.SelectedIndex = 0
    End Sub

    Private Sub Hazineh_typeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Hazineh_typeComboBox.SelectedIndexChanged
        Select Case Hazineh_typeComboBox.SelectedIndex
            Case 0
                ' The account list follows the expense type: "g" for the first, "s" for the
                ' second, and both for the all-types entry.
                Me.Hazineh_moeenTableAdapter.Fill(Me.Cyvoro.hazineh_moeen, "g")
            Case 1
                Me.Hazineh_moeenTableAdapter.Fill(Me.Cyvoro.hazineh_moeen, "s")
            Case 2
                Me.Hazineh_moeenTableAdapter.FillBy_all(Me.Cyvoro.hazineh_moeen, "g", "s")

        End Select
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Plays the tutorial video whose path is resolved by the shared path helper.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1009\p2p_5_2_hazineh_print.wmv"))
    End Sub
End Class
