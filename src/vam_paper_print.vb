''' <summary>
''' Prepares and previews the printed papers for a loan's installments as Stimulsoft reports: an
''' outside cover, an inside cover, an installment sheet and an installment card. The cover wording
''' lives in textboxes that are saved to and reloaded from forms_stt.mdf, keyed by this form's name
''' and each textbox's name, whenever tab 0 or 1 is selected. The loan prints take the loan number
''' from the form's Tag and fill the shared Cyvoro.vam table with it. The sheet and the card then
''' expand that single loan row into one row per installment before registering the dataset with the
''' report. Each print shows the progress indicator with 1 before its work and hides it with 2 on
''' every exit path.
''' </summary>
Public Class vam_paper_print

    ''' <summary>
    ''' Opens the settings dialog modally and, once it closes, rereads the company name into
    ''' TextBox4, so a name changed in the dialog appears without switching tabs.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim s As New olampus_ns.setting
        s.ShowDialog()
        TextBox4.Text = public_objects.major.company_name_read("olampus")
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 2 matches no case in the tab handler, so the cover textboxes stay empty until the
        ' user selects tab 0 or tab 1.
        TabControl1.SelectedIndex = 2
        Try
            ' A failure while styling these buttons is swallowed, so the form still finishes
            ' loading.
            public_objects.versioning_button_with_image(New Button() {Button10, Button7})
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the three outside-cover lines under this form's name and each textbox's name. The
    ''' confirmation dialog sits after the Try, so it appears even when a save failed and its error
    ''' was shown.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            public_objects.major.form_stt_saver(Me.Name, TextBox1.Name, TextBox1.Text, "forms_stt.mdf")
            public_objects.major.form_stt_saver(Me.Name, TextBox2.Name, TextBox2.Text, "forms_stt.mdf")
            public_objects.major.form_stt_saver(Me.Name, TextBox3.Name, TextBox3.Text, "forms_stt.mdf")
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        save_dialoge.ShowDialog()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            ' Each tab reloads only its own textboxes. TextBox6 is read under its own control
            ' name, so the inside-cover line is saved apart from TextBox3 even though both are
            ' given the same fixed text.
            Select Case TabControl1.SelectedIndex
                Case 0
                    TextBox4.Text = public_objects.major.company_name_read("olampus")
                    TextBox1.Text = public_objects.major.form_stt_reader(Me.Name, TextBox1.Name, "دفترچه پرداخت اقساط", "forms_stt.mdf")
                    TextBox2.Text = public_objects.major.form_stt_reader(Me.Name, TextBox2.Name, "برای پرداخت اقساط وام حتما این دفترچه را همراه داشته باشید.", "forms_stt.mdf")
                    TextBox3.Text = public_objects.major.form_stt_reader(Me.Name, TextBox3.Name, "خواهشمند است اقساط وام خود را بموقع پرداخت نمایید.", "forms_stt.mdf")
                Case 1
                    TextBox5.Text = public_objects.major.company_name_read("olampus")
                    TextBox6.Text = public_objects.major.form_stt_reader(Me.Name, TextBox6.Name, "خواهشمند است اقساط وام خود را بموقع پرداخت نمایید.", "forms_stt.mdf")
            End Select
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the outside cover from qestcover_outside.mrt without any loan data. The Persian
    ''' localization is loaded before the template, and the named text components are filled from
    ''' the three cover textboxes. If a named component is missing, the cast yields Nothing and the
    ''' assignment throws; the outer Catch then hides the progress indicator and shows the error.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim T1 As New Stimulsoft.Report.Components.StiText : Dim T2 As New Stimulsoft.Report.Components.StiText : Dim report As New Stimulsoft.Report.StiReport
        Try
            public_objects.major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(public_objects.major.pathh("\data\rep\lang\fa.xml"))

            report.Load(public_objects.major.pathh("\data\rep\qestcover_outside.mrt"))
            ' The report's company name is read with soft_title, while the textboxes on the tabs
            ' read it with the fixed key "olampus".
            CType(report.GetComponentByName("s_name"), Stimulsoft.Report.Components.StiSimpleText).Text = public_objects.major.company_name_read(public_objects.soft_title)
            CType(report.GetComponentByName("first_line"), Stimulsoft.Report.Components.StiSimpleText).Text = TextBox1.Text
            CType(report.GetComponentByName("second_line"), Stimulsoft.Report.Components.StiSimpleText).Text = TextBox2.Text
            CType(report.GetComponentByName("third_line"), Stimulsoft.Report.Components.StiSimpleText).Text = TextBox3.Text
            Dim p1 As New Stimulsoft.Report.Components.StiImage
            ' The emblem is set inside its own Try, so a missing arm_img component or an
            ' unreadable picture leaves the cover without the image instead of stopping the print.
            ' The image is rotated 90 degrees counter-clockwise.
            Try
                p1 = CType(report.GetComponentByName("arm_img"), Stimulsoft.Report.Components.StiImage)
                p1.Image = public_objects.major.pic_loader(public_objects.major.pathh("\data\pics\arm.jpg"), False)
                p1.ImageRotation = Stimulsoft.Report.Components.StiImageRotation.Rotate90CCW
            Catch ex As Exception
            End Try

            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            report.Show(True)
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            public_objects.major.msg(ex.ToString)
        End Try
        ' Hides the indicator again after the Try, so it is closed on both the success path and
        ' the error path.
        public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    ''' <summary>
    ''' Does the same as Button3, but for TextBox5 on the inside-cover tab.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim s As New olampus_ns.setting
        s.ShowDialog()
        TextBox5.Text = public_objects.major.company_name_read("olampus")
    End Sub

    ''' <summary>
    ''' Saves only the inside-cover line from TextBox6. As with the outside cover, the confirmation
    ''' dialog follows the Try.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            public_objects.major.form_stt_saver(Me.Name, TextBox6.Name, TextBox6.Text, "forms_stt.mdf")
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        save_dialoge.ShowDialog()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim T1 As New Stimulsoft.Report.Components.StiText : Dim T2 As New Stimulsoft.Report.Components.StiText : Dim report As New Stimulsoft.Report.StiReport : Dim vamta As New cyvoroTableAdapters.vamTableAdapter
        Try
            ' Val turns a non-numeric Tag into 0, and the Double it returns is converted to
            ' Integer. If Tag is Nothing, ToString throws, and the Catch shows the error.
            Dim vam_num As Integer = Val(Tag.ToString)
            vamta.FillBy_num(Cyvoro.vam, vam_num)
            public_objects.major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(public_objects.major.pathh("\data\rep\lang\fa.xml"))
            ' The dataset is registered before the template is loaded, and the template's data
            ' bands then read the loan row just filled into Cyvoro.vam.
            report.RegData(Cyvoro)
            report.Load(public_objects.major.pathh("\data\rep\qestcover_inside.mrt"))
            CType(report.GetComponentByName("s_name"), Stimulsoft.Report.Components.StiSimpleText).Text = public_objects.major.company_name_read(public_objects.soft_title)
            CType(report.GetComponentByName("first_line"), Stimulsoft.Report.Components.StiSimpleText).Text = TextBox6.Text
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            report.Show(True)
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim vamta As New cyvoroTableAdapters.vamTableAdapter
        Dim T1 As New Stimulsoft.Report.Components.StiText : Dim T2 As New Stimulsoft.Report.Components.StiText : Dim report As New Stimulsoft.Report.StiReport
        public_objects.major.show_hide_progress(1, "در حال آماده سازی گزارش...")
        Dim aqsat_tedad As Integer

        Try
            ' Reads the form's Tag, as the inside-cover print does. If no loan matches, Rows(0)
            ' throws, the error is shown, and nothing is printed.
            Dim vam_num As Integer = Val(Tag.ToString)
            vamta.FillBy_num(Cyvoro.vam, vam_num)
            ' Column 7 of the loan row holds the first due date as a string. The loop below passes
            ' it to next_qest_cal to compute each later due date.
            Dim qest_first_textboxdate As String = Cyvoro.vam.Rows(0).Item(7)
            Dim date_y As String = Microsoft.VisualBasic.Right(qest_first_textboxdate, 2)
            Dim date_m As String = Microsoft.VisualBasic.Left(qest_first_textboxdate, 4)
            Dim date_d As String = Microsoft.VisualBasic.Mid(qest_first_textboxdate, 6, 2)
            ' The installment count is copied out before the loop, because the rows added below
            ' reuse the aqsat_tedad column to carry each row's own installment number f.
            aqsat_tedad = Cyvoro.vam.Rows(0).Item("aqsat_tedad")
            Dim aqsat_mablaq As Integer = Cyvoro.vam.Rows(0).Item("aqsat_mablaq")
            Dim customer_name As String = Cyvoro.vam.Rows(0).Item("customer_name")
            Dim customer_account_num As Integer = Cyvoro.vam.Rows(0).Item("customer_account_num")
            ' The first row prints the first-installment amount in place of the regular one. For
            ' example, with 12 installments, a first installment of 1,500,000 and a regular amount
            ' of 1,000,000, row 0 shows 1,500,000 and rows 2 to 12 show 1,000,000.
            Cyvoro.vam.Rows(0).Item("aqsat_mablaq") = Cyvoro.vam.Rows(0).Item("first_qest_mablaq")
            Dim sarresid_inteval_days As Integer = Val(Cyvoro.vam.Rows(0).Item("sarresid_inteval_days"))
            Cyvoro.vam.Rows(0).Item(6) = 1

            ' Adds aqsat_tedad minus 1 rows; a count of 0 or 1 adds none. Row f is due f-1
            ' intervals after the first date, and its key is row 0's key plus f. For example, a
            ' count of 3 with key 40 gives keys 40, 42 and 43.
            For f As Integer = 2 To aqsat_tedad
                Dim ro As DataRow : ro = Cyvoro.vam.NewRow
                ro.Item("customer_account_num") = customer_account_num
                ro.Item("customer_name") = customer_name : ro.Item("aqsat_mablaq") = aqsat_mablaq : ro.Item("aqsat_tedad") = f : ro.Item(7) = public_objects.next_qest_cal(qest_first_textboxdate, sarresid_inteval_days, f - 1)
                ro.Item(0) = Cyvoro.vam.Rows(0).Item(0) + f : Cyvoro.vam.Rows.Add(ro)
            Next
            ' The company name is stamped on every row, including the added ones, so each
            ' installment printed from the data band carries it.
            For Each row As System.Data.DataRow In Cyvoro.vam.Rows
                row.Item("s_name") = public_objects.major.company_name_read(public_objects.soft_title)
            Next
            ' Commits the added and edited rows as Unchanged. A later Update through a table
            ' adapter therefore would not send these generated rows to the database.
            Cyvoro.vam.AcceptChanges()
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            public_objects.major.msg(ex.ToString)
            ' Returns after a data failure so no report is built from a partly expanded table. The
            ' indicator is hidden first because the final hide below is skipped.
            Return
        End Try
        Try

            Stimulsoft.Report.StiConfig.LoadLocalization(public_objects.major.pathh("\data\rep\lang\fa.xml"))
            report.RegData(Cyvoro)
            report.Load(public_objects.major.pathh("\data\rep\qestpaper.mrt"))
            ' The outer border of the sheet is printed only when RadioButton1 is checked.
            report.GetComponentByName("main_border").Enabled = RadioButton1.Checked

            Dim vam_mablaq As Stimulsoft.Report.Components.StiText
            vam_mablaq = report.GetComponentByName("vam_mablaq")
            ' The loan amount is formatted with format_number and given the rial suffix.
            ' DelimiterComponent is also set on that component.
            CType(vam_mablaq, Stimulsoft.Report.Components.StiSimpleText).Text = public_objects.major.format_number(Cyvoro.vam.Rows(0).Item("vam_mablaq")) & " ریال"
            vam_mablaq.DelimiterComponent = True
            CType(report.GetComponentByName("aqsat_tedad"), Stimulsoft.Report.Components.StiSimpleText).Text = aqsat_tedad.ToString
            CType(report.GetComponentByName("f_sarresid"), Stimulsoft.Report.Components.StiSimpleText).Text = Cyvoro.vam.Rows(0).Item("first_saresid").ToString
            CType(report.GetComponentByName("f_qest"), Stimulsoft.Report.Components.StiSimpleText).Text = public_objects.major.format_number(Cyvoro.vam.Rows(0).Item("first_qest_mablaq")) & " ریال"
            ' The loan number is written into two separate components of the sheet.
            CType(report.GetComponentByName("vam_num_tb"), Stimulsoft.Report.Components.StiSimpleText).Text = public_objects.major.format_number(Cyvoro.vam.Rows(0).Item("num"))
            CType(report.GetComponentByName("vam_num1_tb"), Stimulsoft.Report.Components.StiSimpleText).Text = public_objects.major.format_number(Cyvoro.vam.Rows(0).Item("num"))
            Dim p1 As New Stimulsoft.Report.Components.StiImage
            ' Unlike the outside cover, this template receives the emblem as a file path through
            ' ImageURL, not as a loaded picture. A failure here is again ignored.
            Try
                p1 = CType(report.GetComponentByName("arm_img"), Stimulsoft.Report.Components.StiImage)
                p1.ImageURL.Value = public_objects.major.pathh("\data\pics\arm.jpg")
            Catch ex As Exception
            End Try
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            report.Show(True)
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
        Catch ex As Exception

            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim s As New olampus_ns.setting
        s.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the installment card from qestkartex.mrt using the same row expansion as the sheet.
    ''' Here each added row also copies the loan amount, the fee type code, the fee amount and the
    ''' first-installment amount, so these fields are present on every installment row and not only
    ''' on row 0.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim vamta As New cyvoroTableAdapters.vamTableAdapter
        Dim T1 As New Stimulsoft.Report.Components.StiText : Dim T2 As New Stimulsoft.Report.Components.StiText : Dim report As New Stimulsoft.Report.StiReport
        public_objects.major.show_hide_progress(1, "در حال آماده سازی گزارش...")
        ' Declared outside the Try because the report step uses it, and it keeps the regular
        ' installment amount even after row 0's aqsat_mablaq is overwritten with the
        ' first-installment amount.
        Dim aqsat_mablaq As Integer

        Try
            Dim vam_num As Integer = Val(Tag.ToString)
            vamta.FillBy_num(Cyvoro.vam, vam_num)
            Dim qest_first_textboxdate As String = Cyvoro.vam.Rows(0).Item(7)
            Dim date_y As String = Microsoft.VisualBasic.Right(qest_first_textboxdate, 2)
            Dim date_m As String = Microsoft.VisualBasic.Left(qest_first_textboxdate, 4)
            Dim date_d As String = Microsoft.VisualBasic.Mid(qest_first_textboxdate, 6, 2)
            Dim aqsat_tedad As Integer = Cyvoro.vam.Rows(0).Item("aqsat_tedad")
            aqsat_mablaq = Cyvoro.vam.Rows(0).Item("aqsat_mablaq")
            Dim customer_name As String = Cyvoro.vam.Rows(0).Item("customer_name")
            Dim customer_account_num As Integer = Cyvoro.vam.Rows(0).Item("customer_account_num")
            Cyvoro.vam.Rows(0).Item("aqsat_mablaq") = Cyvoro.vam.Rows(0).Item("first_qest_mablaq")
            Dim vam_mablaq As Integer = Cyvoro.vam.Rows(0).Item("vam_mablaq")
            Dim karmozd_take_type_code As Integer = Cyvoro.vam.Rows(0).Item("karmozd_take_type_code")
            Dim sarresid_inteval_days As Integer = Val(Cyvoro.vam.Rows(0).Item("sarresid_inteval_days"))
            Dim karmozd_amount As Integer = Cyvoro.vam.Rows(0).Item("karmozd_amount")
            Dim first_qest_mablaq As Integer = Cyvoro.vam.Rows(0).Item("first_qest_mablaq")
            Cyvoro.vam.Rows(0).Item(6) = 1
            For f As Integer = 2 To aqsat_tedad
                Dim ro As DataRow : ro = Cyvoro.vam.NewRow
                ro.Item("customer_account_num") = customer_account_num
                ro.Item("customer_name") = customer_name : ro.Item("aqsat_mablaq") = aqsat_mablaq : ro.Item("aqsat_tedad") = f
                ro.Item("vam_mablaq") = vam_mablaq
                ro.Item("karmozd_take_type_code") = karmozd_take_type_code
                ro.Item("karmozd_amount") = karmozd_amount
                ro.Item("first_qest_mablaq") = first_qest_mablaq
                ro.Item(7) = public_objects.next_qest_cal(qest_first_textboxdate, sarresid_inteval_days, f - 1)
                ro.Item(0) = Cyvoro.vam.Rows(0).Item(0) + f : Cyvoro.vam.Rows.Add(ro)
            Next
            For Each row As System.Data.DataRow In Cyvoro.vam.Rows
                row.Item("s_name") = public_objects.major.company_name_read(public_objects.soft_title)
            Next
            Cyvoro.vam.AcceptChanges()
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            public_objects.major.msg(ex.ToString)
            Return
        End Try
        Try

            Stimulsoft.Report.StiConfig.LoadLocalization(public_objects.major.pathh("\data\rep\lang\fa.xml"))
            report.RegData(Cyvoro)
            report.Load(public_objects.major.pathh("\data\rep\qestkartex.mrt"))

            ' The card header shows the regular installment amount, not the first-installment
            ' amount now stored in row 0.
            CType(report.GetComponentByName("aqsat_mablaq"), Stimulsoft.Report.Components.StiSimpleText).Text = public_objects.major.format_number(aqsat_mablaq.ToString) + " ریال"
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            report.Show(True)
            public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    ''' <summary>
    ''' Opens the settings dialog but refreshes no textbox afterwards.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim s As New olampus_ns.setting
        s.ShowDialog()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Plays the tutorial video for this form from the application's data folder.
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1006\p15p_4_15_vam_aqsat_papers_prints.wmv"))
    End Sub
End Class
