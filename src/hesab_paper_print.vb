' Prints account booklet pages with Stimulsoft reports: an outside cover, an inside cover and a
' run of serial-numbered pages. Each report loads an .mrt template through major.pathh and fills
' named components before the preview opens. Cover texts are stored per control in forms_stt.mdf,
' keyed by the form name and the control name. The tab handler reads them back and the save
' buttons write them. The customer-bound reports read Me.Tag as a number and fill
' Cyvoro.customer_list through Fillby_num, so Tag must be set before those buttons are used.
Imports olampus_ns
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components

Public Class hesab_paper_print

    ''' <summary>
    ''' Opens the settings dialog modally and, once it closes, reloads the company name into
    ''' TextBox4 so the cover tab reflects any change made there.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim setting_form As New setting
        setting_form.ShowDialog()
        TextBox4.Text = major.company_name_read("olampus")
    End Sub

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Tab 2 has no case in the SelectedIndexChanged handler, so cover texts are only loaded
        ' once the user switches to tab 0 or 1.
        TabControl1.SelectedIndex = 2
        ver_sub()
    End Sub

    Sub ver_sub()
        ' PictureBox2 is passed twice, once for each serial box, so the arrays line up one picture
        ' per control; public_objects decides what is done with them.
        public_objects.versioning_control(New Control() {from_serial, to_serial}, New PictureBox() {PictureBox2, PictureBox2})

        public_objects.versioning_button_with_image(New Button() {Button7})

    End Sub
    ''' <summary>
    ''' Each line is stored under the form name plus the text box name. The saved-notice dialog
    ''' comes after the Try, so it appears even when a save failed and its error was shown.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            major.form_stt_saver(Me.Name, TextBox1.Name, TextBox1.Text, "forms_stt.mdf")
            major.form_stt_saver(Me.Name, TextBox2.Name, TextBox2.Text, "forms_stt.mdf")
            major.form_stt_saver(Me.Name, TextBox3.Name, TextBox3.Text, "forms_stt.mdf")

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        save_dialoge.ShowDialog()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        Try

            ' Each tab reloads its fields whenever it is selected, so unsaved edits are replaced
            ' by what form_stt_reader returns on the next visit.
            Select Case TabControl1.SelectedIndex

                Case 0
                    TextBox4.Text = major.company_name_read("olampus")
                    TextBox1.Text = major.form_stt_reader(Me.Name, TextBox1.Name, "دفترچه واریز و برداشت از حساب", "forms_stt.mdf")
                    TextBox2.Text = major.form_stt_reader(Me.Name, TextBox2.Name, "برای واریز و برداشت  حتما این دفترچه را همراه داشته باشید.", "forms_stt.mdf")
                    TextBox3.Text = major.form_stt_reader(Me.Name, TextBox3.Name, "سرمایه ما اعتماد شماست", "forms_stt.mdf")

                Case 1
                    TextBox5.Text = major.company_name_read("olampus")
                    TextBox6.Text = major.form_stt_reader(Me.Name, TextBox6.Name, "برای واریز و برداشت  حتما این دفترچه را همراه داشته باشید.", "forms_stt.mdf")

            End Select
        Catch ex As Exception
            major.msg(ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' Builds the outside cover from hesabcover_outside.mrt: the company name read with soft_title
    ''' goes into s_name, and TextBox1 to TextBox3 go into first_line, second_line and third_line.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim title_txt As New Stimulsoft.Report.Components.StiText()
        Dim MsgNo_txt As New Stimulsoft.Report.Components.StiText()

        Dim report1 As New Stimulsoft.Report.StiReport()
        Dim bg_arm As New Stimulsoft.Report.Components.StiImage()

        Try
            major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            StiConfig.LoadLocalization(major.pathh("\data\rep\lang\fa.xml"))
            report1.Load(major.pathh("\data\rep\hesabcover_outside.mrt"))
            ' A missing component, or one that is not an StiSimpleText, makes this line throw, and
            ' the outer Catch reports it.
            CType(report1.GetComponentByName("s_name"), Stimulsoft.Report.Components.StiSimpleText).Text = major.company_name_read(soft_title)


            CType(report1.GetComponentByName("first_line"), Stimulsoft.Report.Components.StiSimpleText).Text = Me.TextBox1.Text
            CType(report1.GetComponentByName("second_line"), Stimulsoft.Report.Components.StiSimpleText).Text = Me.TextBox2.Text
            CType(report1.GetComponentByName("third_line"), Stimulsoft.Report.Components.StiSimpleText).Text = Me.TextBox3.Text

            ' The arm image is optional: any failure while loading, assigning or rotating it is
            ' swallowed so the cover still prints without it.
            Try
                bg_arm = report1.GetComponentByName("arm_img")
                bg_arm.Image = major.pic_loader(major.pathh("\data\pics\arm.jpg"), False)
                bg_arm.ImageRotation = Stimulsoft.Report.Components.StiImageRotation.Rotate90CCW
            Catch ex As Exception

            End Try

            major.show_hide_progress(2, "در حال آماده سازی گزارش...")

            report1.Show(True)
        Catch ex As Exception
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            major.msg(ex.ToString)
        End Try
        ' Reached after both the success and the failure path, so show_hide_progress is called
        ' with 2 again after the earlier call.
        major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    ''' <summary>
    ''' Same refresh as Button3, but for the inside-cover company name in TextBox5.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim setting_form As New setting
        setting_form.ShowDialog()
        TextBox5.Text = major.company_name_read("olampus")
    End Sub

    ''' <summary>
    ''' Saves only the inside-cover line, keyed like the outside-cover lines.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try

            major.form_stt_saver(Me.Name, TextBox6.Name, TextBox6.Text, "forms_stt.mdf")

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        save_dialoge.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the inside cover from hesabcover_inside.mrt, with Cyvoro registered as data after
    ''' customer_list is filled for the number held in Me.Tag.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim title_txt As New Stimulsoft.Report.Components.StiText()
        Dim MsgNo_txt As New Stimulsoft.Report.Components.StiText()

        Dim report1 As New Stimulsoft.Report.StiReport()
        Dim customer_list_ta As New zaltatra.cyvoroTableAdapters.customer_listTableAdapter

        Try
            ' Val reads the leading number of the Tag text, giving 0 for non-numeric text. A Tag
            ' of Nothing throws here before the progress call, and the Catch reports it.
            Dim balance_num As Integer = Val(Me.Tag.ToString)
            customer_list_ta.Fillby_num(Cyvoro.customer_list, balance_num)

            major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            StiConfig.LoadLocalization(major.pathh("\data\rep\lang\fa.xml"))

            report1.RegData(Cyvoro)
            report1.Load(major.pathh("\data\rep\hesabcover_inside.mrt"))
            CType(report1.GetComponentByName("s_name"), Stimulsoft.Report.Components.StiSimpleText).Text = major.company_name_read(soft_title)


            CType(report1.GetComponentByName("first_line"), Stimulsoft.Report.Components.StiSimpleText).Text = Me.TextBox6.Text
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")

            report1.Show(True)
        Catch ex As Exception
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    ''' <summary>
    ''' Builds one page per serial from from_serial to to_serial. All pages carry the name of the
    ''' customer fetched for Me.Tag, and they are printed from hesabpaper.mrt.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim custoemr_list_ta As New zaltatra.cyvoroTableAdapters.customer_listTableAdapter


        Dim title_txt As New Stimulsoft.Report.Components.StiText()
        Dim MsgNo_txt As New Stimulsoft.Report.Components.StiText()

        Dim report1 As New Stimulsoft.Report.StiReport()
        Dim bg_arm As New Stimulsoft.Report.Components.StiImage()
        Dim repeat_number, i As Integer

        ' Number of pages after the first. For from 100 and to 103 this is 3, giving pages 100 to
        ' 103. Equal values give a single page, and a lower to value is rejected below.
        repeat_number = Val(Me.to_serial.Text) - Val(Me.from_serial.Text)
        If repeat_number < 0 Then
            MsgBox("کاربر گرامی:شماره سرریال وارد شده مجاز نیست", MsgBoxStyle.Information, "")

            Exit Sub
        End If

        major.show_hide_progress(1, "در حال آماده سازی گزارش...")
        '----------------------------Fill Tbl_Customer_List
        Try


            Dim balance_num As Integer = Val(Me.Tag.ToString)
            custoemr_list_ta.Fillby_num(Cyvoro.customer_list, balance_num)
            Dim last_name As String

            Dim first_name As String
            ' Rows(0) must exist: with no fetched row this throws, and the Catch ends the progress
            ' and leaves. A DBNull name becomes an underscore so every generated row has a value.
            If Not IsDBNull(Cyvoro.customer_list.Rows(0).Item("l_name")) Then
                last_name = Cyvoro.customer_list.Rows(0).Item("l_name")
            Else
                last_name = "_"
            End If
            If Not IsDBNull(Cyvoro.customer_list.Rows(0).Item("f_name")) Then
                first_name = Cyvoro.customer_list.Rows(0).Item("f_name")
            Else
                first_name = "_"
            End If


            ' The fetched row is reused as the first page, renumbered to the start serial.
            Cyvoro.customer_list.Rows(0).Item("num") = Val(Me.from_serial.Text)
            Cyvoro.customer_list.Rows(0).Item("balance") = balance_num
            For i = 0 To repeat_number - 1
                Dim row As DataRow
                row = Cyvoro.customer_list.NewRow
                ' Because i starts at 0, the + 1 places added rows after the first: with from 100,
                ' i = 0 gives 101 and i = 2 gives 103.
                row.Item("num") = i + Val(Me.from_serial.Text) + 1
                row.Item("l_name") = last_name
                row.Item("f_name") = first_name
                row.Item("balance") = balance_num
                Cyvoro.customer_list.Rows.Add(row)
            Next

            ' Every row, including any extra rows Fillby_num returned, gets the company name in
            ' group_name.
            For Each cl_row As DataRow In Cyvoro.customer_list.Rows
                cl_row.Item("group_name") = major.company_name_read(soft_title)
            Next
            ' AcceptChanges marks the added and edited rows as unchanged, so the table holds them
            ' as plain current data when it is registered with the report.
            Cyvoro.customer_list.AcceptChanges()

        Catch ex As Exception
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            major.msg(ex.ToString)
            Exit Sub
        End Try

        '--------------------------------Fill Reports
        Try
            StiConfig.LoadLocalization(major.pathh("\data\rep\lang\fa.xml"))


            report1.RegData(Cyvoro)
            report1.Load(major.pathh("\data\rep\hesabpaper.mrt"))

            ' The page border is printed only while RadioButton1 is checked.
            report1.GetComponentByName("main_border").Enabled = RadioButton1.Checked

            Try
                ' Unlike the outside cover, the image is given as a file path through ImageURL.
                ' Failures are swallowed so the pages print without it.
                CType(report1.GetComponentByName("arm_img"), Stimulsoft.Report.Components.StiImage).ImageURL.Value = major.pathh("\data\pics\arm.jpg")
            Catch ex As Exception

            End Try

            major.show_hide_progress(2, "در حال آماده سازی گزارش...")

            report1.Show(True)

            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
        Catch ex As Exception

            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال آماده سازی گزارش...")

    End Sub

    ''' <summary>
    ''' Unlike Button3 and Button5, no text box is refreshed after the settings dialog closes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim setting_form As New setting
        setting_form.ShowDialog()
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1003\p4p_2_5_input_data_prints.wmv"))
    End Sub
End Class
