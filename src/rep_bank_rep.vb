' Lists records from the info table in a grid for a chosen date range and prints them, either for
' all banks or for one bank name. The user types two dates or ticks a checkbox that fills in a
' fixed earliest date and today's date. F2 fills the grid through the table adapter. F8 builds a
' Stimulsoft report from a template, and F9 hands the same filled table to a separate
' print-selection form. Grid column settings are loaded on Load and saved on closing, keyed by the
' form's Name.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports System.Data.SqlClient
Imports System.Data
Imports Stimulsoft.Report.Components
Imports public_objects
Imports public_objects.major

Public Class rep_bank_rep
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Saves grid layout under the form's Name, the same key grid_sett_loader uses on Load;
            ' any error is swallowed so closing still proceeds.
            grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try

        Try
            Me.Dispose()
        Catch ex As Exception
            Me.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Form-level shortcuts route to the button handlers: F2 searches, F8 shows the report, F9
    ''' opens print selection, and Escape closes the form.
    ''' </summary>
    Private Sub info_print_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.F2
                f2Button4_Click(sender, e)

            Case Keys.F8
                f8Button3_Click(sender, e)

            Case Keys.F9
                f9Button1_Click(sender, e)

            Case Keys.Escape
                Me.Close()

        End Select
    End Sub
    ''' <summary>
    ''' Both date boxes are copied on every change, so date_from and date_to always match the pair,
    ''' whichever box was edited.
    ''' </summary>
    Private Sub MaskedTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.TextChanged
        Me.date_from.Text = Me.MaskedTextBox1.Text
        Me.date_to.Text = Me.MaskedTextBox2.Text
    End Sub
    Private Sub MaskedTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.TextChanged
        Me.date_from.Text = Me.MaskedTextBox1.Text
        Me.date_to.Text = Me.MaskedTextBox2.Text
    End Sub
    ''' <summary>
    ''' Handles the same KeyDown event as the handler above, so both run on each key. Enter toggles
    ''' focus between the two date boxes.
    ''' </summary>
    Private Sub date_chooser_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode

            Case Keys.F2
                Me.DialogResult = Windows.Forms.DialogResult.OK

            Case Keys.Enter
                If MaskedTextBox1.Focused Then
                    MaskedTextBox2.Focus()
                ElseIf MaskedTextBox2.Focused Then
                    MaskedTextBox1.Focus()
                Else
                End If

        End Select
    End Sub
    Private Sub date_chooser_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        MaskedTextBox1.Select()
        MaskedTextBox1.Focus()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' When checked, the range runs from the fixed start date to today and the boxes are
        ' locked. When unchecked, the boxes are cleared and unlocked, so date_mask_is_full rejects
        ' the search until both dates are typed again.
        If CheckBox1.Checked = True Then
            MaskedTextBox1.Text = "1301/01/01"
            MaskedTextBox2.Text = current_date_read("")
            MaskedTextBox1.Enabled = False
            MaskedTextBox2.Enabled = False
        End If

        If CheckBox1.Checked = False Then

            Me.MaskedTextBox1.Text = ""
            Me.MaskedTextBox2.Text = ""
            Me.MaskedTextBox1.Enabled = True
            Me.MaskedTextBox2.Enabled = True
            Me.MaskedTextBox1.Focus()

        End If

    End Sub
    Private Sub bank_rep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If loading grid settings or formatting the price column fails, the error is ignored
            ' so the bank name list below still fills. "N0" shows 1234567 as 1,234,567.
            grid_sett_loader(DataGridView1, Me.Name, Me.Cyvoro2.info, True, InfoBindingSource)
            DataGridView1.Columns("price").DefaultCellStyle.Format = "N0"
        Catch ex As Exception
        End Try
        Me.Info_bank_nameTableAdapter.Fill(Me.Cyvoro3.info_bank_name)
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        ' RadioButton1 selects the all-banks query at 112, so the bank combo is disabled because
        ' it is not used there.
        If RadioButton1.Checked = True Then
            ComboBox1.Enabled = False
        Else
            ComboBox1.Enabled = True
        End If
    End Sub
    Private Sub f2Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Both dates must be completely entered. Or evaluates both sides before the search
            ' starts.
            If date_mask_is_full(MaskedTextBox1.Text) = False Or date_mask_is_full(MaskedTextBox2.Text) = False Then
                MsgBox("تاریخ وارد شده صحیح نیست", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            ' 1 shows the progress indicator and 2 hides it. The hide at 121 sits outside the Try,
            ' so it also runs after an error.
            show_hide_progress(1)
            If RadioButton1.Checked = True Then
                Me.InfoTableAdapter.FillBy_date_date(Me.Cyvoro2.info, MaskedTextBox1.Text, MaskedTextBox2.Text)
            Else
                ' ComboBox1.Text gets a trailing "%", for example "Mel" becomes "Mel%", so the
                ' name acts as a prefix if the query compares it with LIKE. Empty text becomes
                ' just "%".
                Me.InfoTableAdapter.FillBy_ch_date_bank_name(Me.Cyvoro2.info, MaskedTextBox1.Text, MaskedTextBox2.Text, ComboBox1.Text & "%")
            End If

        Catch ex As Exception
            err_msg(ex)
        End Try
        show_hide_progress(2)
    End Sub
    Private Sub f8Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The report and the print form both use the table behind the grid, so an empty grid stops
        ' here.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim co_name As New StiText
        Dim first_line As New StiText

        Dim report1 As New StiReport
        Try
            show_hide_progress(1, "در حال آماده سازی گزارش...")
            ' Localization is loaded before the template so the report viewer uses it.
            StiConfig.LoadLocalization(pathh("\data\rep\lang\fa.xml"))
            report1.Load(pathh("\data\rep\rep_bank.mrt"))
            ' Each name must exist in rep_bank.mrt. A missing component yields Nothing, and the
            ' Text assignment then throws into the Catch at 157.
            co_name = report1.GetComponentByName("co_name")
            co_name.Text = company_name_read(soft_title)

            first_line = report1.GetComponentByName("first_line")
            first_line.Text = "از تاریخ: " & Me.MaskedTextBox1.Text

            ' first_line is reused to fill the second and third header lines.
            first_line = report1.GetComponentByName("second_line")
            first_line.Text = "تا تاریخ: " & Me.MaskedTextBox2.Text


            first_line = report1.GetComponentByName("third_line")
            first_line.Text = "تاریخ گزارش: " & current_date_read("olampus")

            co_name = report1.GetComponentByName("co_add")
            co_name.Text = company_add_read("olampus")
            ' Registers the table as last filled by the F2 search, so the report shows exactly the
            ' rows in the grid.
            report1.RegData(Me.Cyvoro2.info)

            show_hide_progress(2, "در حال آماده سازی گزارش...")
            report1.Show(True)
        Catch ex As Exception
            show_hide_progress(2, "در حال آماده سازی گزارش...")
            msg(ex.ToString)

        End Try

        show_hide_progress(2, "در حال آماده سازی گزارش...")

    End Sub
    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim print_select_form As New olampus_ns.print_select
        Dim first_date_line, second_date_line, third_date_line, report_po As String

        first_date_line = "از تاریخ: " & Me.MaskedTextBox1.Text
        second_date_line = "تا تاریخ: " & Me.MaskedTextBox2.Text

        third_date_line = "تاریخ گزارش: " & current_date_read("olampus")
        report_po = "گزارش چک های صادره به مشتریان "
        ' Packs the table name, filter, connection string, title and header lines into one
        ' "@"-separated string that print_select reads back by position. A "@" inside any value
        ' would shift the fields that follow.
        print_select_form.Tag = Cyvoro2.info.TableName & "@" & "num<1100@" & My.Settings.mainConnectionString & "@" & report_po & "@" & "p@" & version_permission_enabler(4).ToString & "vch_2012_4@" & first_date_line & "@" & second_date_line & "@" & third_date_line
        ' Writes the grid data to XML before the dialog opens, so the print form has data to read.
        grid_print_data_to_xml(Cyvoro2, Cyvoro2.info.TableName)
        ' Stores a tutorial video path in settings slot 26 before the print dialog is shown.
        sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")
        print_select_form.ShowDialog()

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Plays the tutorial video for this report from the application's data folder.
        movie_player(pathh("\data\help\movie\data\tutorial\1004\p2p_4_2_reps_bank.wmv"))
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

    End Sub
End Class
