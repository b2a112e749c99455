' Customer report form: the user picks a date range, and either all records or a name filter taken
' from the combo box or the text box, then loads matching rows of the info table into the grid.
' From there the rows can be printed through a Stimulsoft template or handed to the print_select
' form. Function keys F2, F8 and F9 run search, template print and print_select, and Escape closes
' the form. Grid layout is loaded from saved settings on load and saved again on closing.
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report
Imports Stimulsoft.Base
Public Class rep_customer_rep
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Saving the grid layout is wrapped so that any error it raises is ignored and the form
        ' still goes on to dispose.
        Try
            major.grid_sett_saver(Me.DataGridView1, Me.Name)
        Catch
        End Try
        Try
            Me.Dispose()
        Catch
            Me.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Both this handler and date_chooser_KeyDown handle Me.KeyDown, so each key press runs both of
    ''' them.
    ''' </summary>
    Private Sub info_print_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                Me.f2Button4_Click(sender, e)
            Case Keys.F8
                Me.f8Button3_Click(sender, e)
            Case Keys.F9
                Me.f9Button1_Click(sender, e)
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub
    ''' <summary>
    ''' Both date boxes are copied on every change, so date_from and date_to always hold the current
    ''' pair whichever box was edited.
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
    ''' F2 sets DialogResult here while the other KeyDown handler runs the search for the same key.
    ''' Enter toggles focus between the two date boxes and does nothing anywhere else.
    ''' </summary>
    Private Sub date_chooser_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case Keys.Enter
                If Me.MaskedTextBox1.Focused = True Then
                    Me.MaskedTextBox2.Focus()
                ElseIf Me.MaskedTextBox2.Focused = True Then
                    Me.MaskedTextBox1.Focus()
                Else


                End If

        End Select

    End Sub

    Private Sub date_chooser_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        MaskedTextBox1.Select()
        MaskedTextBox1.Focus()
    End Sub

 
    ''' <summary>
    ''' When checked, the range runs from the fixed start date to today and the boxes are locked.
    ''' When unchecked, both boxes are cleared and unlocked, so a new range must be typed before
    ''' searching passes the date check.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
         
            Me.MaskedTextBox1.Text = "1301/01/01"

            Me.MaskedTextBox2.Text = major.current_date_read("")
            Me.MaskedTextBox1.Enabled = False
            Me.MaskedTextBox2.Enabled = False
        End If
        If CheckBox1.Checked = False Then
            Me.MaskedTextBox1.Text = ""
            Me.MaskedTextBox2.Text = ""
         
            Me.MaskedTextBox1.Enabled = True
            Me.MaskedTextBox2.Enabled = True
            Me.MaskedTextBox1.Focus()
        End If

    End Sub
 
    Private Sub bank_rep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Errors from restoring the grid layout or from the price column lookup are swallowed. The
        ' info_girandeh_rep fill and the permission check still run afterwards.
        Try
            major.grid_sett_loader(Me.DataGridView1, Me.Name, Cyvoro2.info, True, Me.InfoBindingSource)
            ' N0 shows whole numbers with group separators, so 1234567 is displayed as 1,234,567
            ' in a culture that uses commas.
            Me.DataGridView1.Columns("price").DefaultCellStyle.Format = "N0"
        Catch
        End Try
        Me.Info_girandeh_repTableAdapter.Fill(Me.Cyvoro3.info_girandeh_rep)
        permission_sett()
    End Sub
    ''' <summary>
    ''' Applies access rights to Button2 and its picture box. It is called again after RadioButton3
    ''' changes Button2.Enabled, so the rights are reapplied over that change.
    ''' </summary>
    Public Sub permission_sett()
        public_objects.butt_permission(New Button() {Me.Button2}, New PictureBox() {Me.Button2_pb})

    End Sub
 
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If Me.RadioButton1.Checked = True Then
            Me.ComboBox1.Enabled = False
        Else
            Me.ComboBox1.Enabled = True
        End If
    End Sub
    Private Sub f2Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim aa As String
        ' The prefix decides the LIKE pattern. With CheckBox2 checked, "Ali" becomes "%Ali%",
        ' which matches anywhere in the name. Without it, the pattern is "Ali%", which matches
        ' only names that start with "Ali".
        If Me.CheckBox2.Checked = True Then
            aa = "%"

        Else
            aa = ""

        End If
        Try
            ' Both dates are checked before the progress indicator is shown, so this early exit
            ' leaves nothing to hide.
            If major.date_mask_is_full(Me.MaskedTextBox1.Text) = False Or major.date_mask_is_full(Me.MaskedTextBox2.Text) = False Then
                MsgBox("تاریخ وارد شده صحیح نیست", MsgBoxStyle.Information, "")
                Exit Sub
            End If
            major.show_hide_progress(1)
            ' RadioButton2 and RadioButton3 use the same query and differ only in where the name
            ' text comes from. If no radio button is checked, the table is left unchanged.
            If Me.RadioButton1.Checked = True Then
                Me.InfoTableAdapter.FillBy_date_date(Me.Cyvoro2.info, Me.MaskedTextBox1.Text, Me.MaskedTextBox2.Text)

            ElseIf Me.RadioButton2.Checked = True Then
                Me.InfoTableAdapter.FillBy_mo_name_girandeh(Me.Cyvoro2.info, Me.MaskedTextBox1.Text, Me.MaskedTextBox2.Text, aa + Me.ComboBox1.Text + "%")
            ElseIf Me.RadioButton3.Checked = True Then
                Me.InfoTableAdapter.FillBy_mo_name_girandeh(Me.Cyvoro2.info, Me.MaskedTextBox1.Text, Me.MaskedTextBox2.Text, aa + Me.TextBox1.Text + "%")

            End If
        Catch ex As Exception
            major.err_msg(ex)
        End Try
        ' Reached after both success and a caught error, so the progress indicator is always
        ' hidden once a search has started.
        major.show_hide_progress(2)
    End Sub
    Private Sub f8Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim txv As New StiText, txv2 As New StiText
        Dim rep2 As New StiReport
        Try
            major.show_hide_progress(1, "در حال آماده سازی گزارش...")
            ' The Farsi localization is loaded before the template so the report viewer uses it.
            StiConfig.LoadLocalization(major.pathh("\data\rep\lang\fa.xml"))
            rep2.Load(major.pathh("\data\rep\rep_giradeh.mrt"))
            ' Header text components are looked up by name in the loaded template and overwritten
            ' with the company name, the date range and today's date.
            txv = rep2.GetComponentByName("co_name")
            txv.Text = major.company_name_read(soft_title) 'name nerm afzar
            txv2 = rep2.GetComponentByName("first_line")
            txv2.Text = "از تاریخ: " & Me.MaskedTextBox1.Text
            txv2 = rep2.GetComponentByName("second_line")
            txv2.Text = "تا تاریخ: " & Me.MaskedTextBox2.Text
            txv2 = rep2.GetComponentByName("third_line")
            txv2.Text = "تاریخ گزارش: " & major.current_date_read("olampus")
            txv = rep2.GetComponentByName("co_add")
            txv.Text = major.company_add_read("olampus")


            ' The template is bound to the same info table the grid shows, so the report prints
            ' the last search result.
            rep2.RegData(Me.Cyvoro2.info)

            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            rep2.Show(True)
        Catch ex As Exception
            major.show_hide_progress(2, "در حال آماده سازی گزارش...")
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub
    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim x0, x1, x2, x3 As String
        Dim rep2 As New olampus_ns.print_select
        x1 = "از تاریخ: " + Me.MaskedTextBox1.Text
        x2 = "تا تاریخ: " + Me.MaskedTextBox2.Text
        x3 = "تاریخ گزارش: " + major.current_date_read("olampus")
        x0 = "گزارش چک های صادره به مشتریان "
        ' The Tag joins the table name, a filter, the connection string, the title, a flag, the
        ' version value with a literal suffix, and the three header lines, all separated by "@".
        rep2.Tag = Me.Cyvoro2.info.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & x0 & "@p@" & major.version_permission_enabler(4).ToString & "vch_2012_4@" & x1 & "@" & x2 & "@" & x3
        ' The grid data is written to XML before the dialog opens.
        major.grid_print_data_to_xml(Cyvoro2, Me.Cyvoro2.info.TableName)
        major.sett_writer2_all(26, "\data\help\movie\data\tutorial\1006\p2p_6_2_report_generator_desc.wmv", "olampus")

        rep2.ShowDialog()

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The Tag value "rep" is set before the list form is shown, which brings it to the front
        ' over this form.
        cu_arch_list_select.Tag = "rep"
        cu_arch_list_select.Show()
        cu_arch_list_select.BringToFront()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Button2 can only be clicked while the free-text name option is selected.
        Me.Button2.Enabled = Me.RadioButton3.Checked
        permission_sett()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.ComboBox1.Enabled = Me.RadioButton2.Enabled

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1004\p1p_4_1_reps_moshtari.wmv"))
    End Sub


End Class
