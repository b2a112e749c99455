' Implements a loan desk: the user searches loan requests, picks one, and the form shows that
' customer's loans in a second grid. From there the user can create, edit or delete a loan, open
' guarantor and print forms, and view attached customer images. Searching works through
' Vam_requestBindingSource filters built from the text box and the pair of search combo boxes.
' Choosing a request calls customer_data_loader, which refills vamtotalrep from the account
' number. validatte and ver_sub then refresh the status colours and permissions. Most editing
' actions end by calling data_loader2, which reloads both tables and selects the same request
' again.
Imports oranus_att.public_objects
Imports olampus_ns.public_objects
Imports oranus_qoran.public_objects
Imports oranus_qoran.my_forms
Imports olampus_ns.obj_forms
Imports System.IO
Imports System.Windows.Forms.ContainerControl
Imports Stimulsoft.Report.Web
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Design

Public Class vam_desk
    ''' <summary>
    ''' Date-range texts used in report headers and as the givtake date filter. When unset they are
    ''' Nothing, and string concatenation treats that as empty text.
    ''' </summary>
    Dim d, dd As String

    ''' <summary>
    ''' Refills vamtotalrep with the loans of the account shown in account_num_tb, so DataGridView2
    ''' and every report reading that table follow the selected request.
    ''' </summary>
    Sub customer_data_loader()
        show_hide_progress(1, "در حال محاسبه اطلاعات")
        ' Any fill error is swallowed here, so the progress indicator hidden below is always
        ' closed again.
        Try
            ' Val keeps only the leading number, so "1024" gives 1024, "12ab" gives 12, and an
            ' empty box gives 0, which loads the loans of account 0.
            VamtotalrepTableAdapter.FillBy_customer_num(Cyvoro.vamtotalrep, _
                          New System.Nullable(Of Integer)(CType(Val(account_num_tb.Text), Integer)))


        Catch ex As Exception

        End Try
        show_hide_progress(2, "در حال محاسبه اطلاعات")
    End Sub


    ''' <summary>
    ''' Saves both grid layouts and the auto-picture checkbox before the form goes away. Each save
    ''' sits in its own Try, so one failure does not stop the others.
    ''' </summary>
    Private Sub me_Closing(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The layout keys are the form name plus a suffix, matching the keys grid_sett_loader
            ' reads in me_Load.
            grid_sett_saver(DataGridView1, Me.Name & "_" & "request")
        Catch ex As Exception
        End Try
        Try
            grid_sett_saver(DataGridView2, Me.Name & "_" & "vam")
        Catch ex As Exception
        End Try

        Try
            ' The checkbox state is stored as the text "True" or "False". me_Load reads it back
            ' with "False" as the default.
            form_stt_saver(Me.Name, auto_change_pic_cb.Name, auto_change_pic_cb.Checked.ToString, "forms_stt.mdf")
        Catch ex As Exception
        End Try
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' F2 to F5 run the same handlers as the menu buttons, but only while those buttons are
    ''' enabled, so the shortcuts obey the same permission state as the buttons.
    ''' </summary>
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.F2
                If m_3_3_3.Enabled Then f2Button2_Click(sender, e)
            Case Keys.F3
                If m_3_3_2.Enabled Then f3Button9_Click(sender, e)

            Case Keys.F4
                If m_3_3_1.Enabled Then f4Button3_Click(sender, e)
            Case Keys.F5

                If m_3_3_4.Enabled Then f5Button8_Click(sender, e)
            Case Keys.F8
                ' F8 and F7 are not gated: F8 opens the report menu and F7 clears the request
                ' filter.
                f8Button4_Click(sender, e)
            Case Keys.F7
                f7Button6_Click(sender, e)
            Case Keys.Escape
                Me.Close()
            Case Keys.F6


        End Select

    End Sub
    ''' <summary>
    ''' The order matters: layouts are restored while layout is suspended, then the request table is
    ''' filled, and only then is the first search column selected.
    ''' </summary>
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        main.msg_panelPanel3.Hide()
        main.msg_panelPanel3.Refresh()
        Application.DoEvents()
        DataGridView1.SuspendLayout()
        DataGridView2.SuspendLayout()

        Try
            ' Restores the saved column layout for the request grid before data arrives.
            grid_sett_loader(DataGridView1, Me.Name & "_" & "request", Cyvoro.vam_request, True, Vam_requestBindingSource)
            ' "n0" shows amounts with group separators and no decimals. A missing column throws
            ' and skips the rest of its Try block.
            DataGridView1.Columns("cash").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("mandeh").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("avg_mablaq").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try

        Try
            grid_sett_loader(DataGridView2, Me.Name & "_" & "vam", Cyvoro.vamtotalrep, True, VamtotalrepBindingSource)
            DataGridView2.Columns("vam_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("aqsat_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("SumOfqest_amount").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("first_qest_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("karmozd_amount").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("varizi_vam_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("per_qest_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("aqsat_mandeh_sum").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("karmozd_dar_sum").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("karmozd_mandeh").DefaultCellStyle.Format = "n0"
            DataGridView2.Columns("aqsat_daryafti_pure").DefaultCellStyle.Format = "n0"
            ' These two DataGridView1 formats sit in the DataGridView2 block, so any missing loan
            ' column listed above also skips them.
            DataGridView1.Columns("vam_mablaq").DefaultCellStyle.Format = "n0"
            DataGridView1.Columns("per_qest_karmozd").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try
        ' Fills ComboBox1 and ComboBox2 in parallel from the request table's columns. Elsewhere
        ' ComboBox2.Text is used as the actual column name for filtering, sorting and scrolling.
        search_combo_loader(Cyvoro.vam_request, Me.ComboBox1, Me.ComboBox2)

        Me.Vam_requestTableAdapter.Fill(Me.Cyvoro.vam_request)

        ' Selecting index 0 raises SelectedIndexChanged, which syncs ComboBox2 and scrolls the
        ' grid. Without it, TextBox1_TextChanged rejects every search.
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0

        DataGridView1.ResumeLayout()
        DataGridView2.ResumeLayout()

        ' Starts with the empty-selection message visible, because no request has been chosen yet.
        msg_Panel4.Show()

        Try
            ' The stored text converts implicitly to Boolean. A read failure leaves the checkbox
            ' at its designer value.
            auto_change_pic_cb.Checked = form_stt_reader(Me.Name, auto_change_pic_cb.Name, "False", "forms_stt.mdf")
        Catch ex As Exception
        End Try



        ver_sub()

        ' m_3_3_4 is passed in all three slots of the second call.
        menu_status_button(m_3_3_1, m_3_3_2, m_3_3_3)
        menu_status_button(m_3_3_4, m_3_3_4, m_3_3_4)


    End Sub

    ''' <summary>
    ''' Applies version-based permissions to m_3_3_4, PictureBox3 and the rep context menu. It is
    ''' called again after each customer load, so the restrictions are applied afresh after the user
    ''' picks another request.
    ''' </summary>
    Sub ver_sub()
        versioning_butt_permission(New Button() {m_3_3_4}, _
                                   New PictureBox() {Me.PictureBox3})

        versioning_contextmenu(rep)
    End Sub

   

    ''' <summary>
    ''' Clears any search by filtering on num&gt;0 and sorting by request number.
    ''' </summary>
    Private Sub f7Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Vam_requestBindingSource.Filter = "num>0"
        Vam_requestBindingSource.Sort = "num  ASC"
    End Sub

    ''' <summary>
    ''' Entering the search box opens Panel2 in front of the other controls. Panel2_VisibleChanged
    ''' then reacts to the change.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        Panel2.Show()
        Me.Panel2.BringToFront()
    End Sub

    ''' <summary>
    ''' Keeps ComboBox2 on the same index, so its text is the column behind the chosen search item.
    ''' It then scrolls that column into view; a missing column is ignored.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Me.ComboBox2.SelectedIndex = Me.ComboBox1.SelectedIndex
        Try
            DataGridView1.FirstDisplayedScrollingColumnIndex = Me.DataGridView1.Columns(Me.ComboBox2.Text).Index
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Confirms the current request: it hides the list, loads that customer's loans, then recolours
    ''' the status boxes and reapplies permissions.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button5.Click

        Panel2.Hide()
        customer_data_loader()

        Me.validatte()
        ver_sub()

    End Sub

    ''' <summary>
    ''' Up and Down move through the filtered requests without leaving the text box and reopen the
    ''' list if it was closed. Enter does the same work as Button5.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Up Then
            Vam_requestBindingSource.MovePrevious()
            If Not Panel2.Visible Then
                Panel2.Visible = True
            End If
        End If
        If e.KeyCode = Keys.Down Then
            Vam_requestBindingSource.MoveNext()
            If Not Panel2.Visible Then
                Panel2.Visible = True
            End If
        End If

        If e.KeyCode = Keys.Enter Then
            customer_data_loader()
            Panel2.Hide()
            ver_sub()

        End If
    End Sub

    ''' <summary>
    ''' Runs the search on every keystroke. An empty box resets to all requests sorted by the chosen
    ''' column; otherwise the filter is rebuilt and the list is shown only when something matched.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Without a chosen search item there is no column name to filter on, so the user is told
        ' and nothing changes.
        If Me.ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", _
             MsgBoxStyle.Information, "")
            Exit Sub

        End If
        If Me.TextBox1.Text = "" Then
            Vam_requestBindingSource.Filter = "num>0"
            Vam_requestBindingSource.Sort = ComboBox2.Text & "  ASC"
        Else

            data_filler_binding_source(Cyvoro.vam_request, Me.ComboBox2, Me.TextBox1, Me.CheckBox1, Vam_requestBindingSource)
            If Vam_requestBindingSource.Count > 0 Then
                Me.Panel2.Show()
            End If
            Try
                validatte()
            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Builds a DataView filter expression on the column named by combo_column_name. Only String
    ''' and Int32 columns get a filter; any other type leaves it empty, which shows every row.
    ''' </summary>
    Sub data_filler_binding_source(ByVal dt As DataTable, ByVal combo_column_name As ComboBox, _
     ByVal search_text As Control, ByVal between_search As CheckBox, ByVal bs As BindingSource)
        Dim filter_query, s_type As String
        ' A checked between_search adds a leading wildcard, turning a prefix match into a contains
        ' match.
        If between_search.Checked Then
            s_type = "%"
        Else
            s_type = ""
        End If
        filter_query = ""
        Try
            ' Brackets, * and % are wrapped in brackets so they match literally, and single quotes
            ' are doubled. For example, a'b% with a prefix search becomes name LIKE 'a''b[%]%'.
            If dt.Columns(combo_column_name.Text).DataType Is GetType(String) Then _
            filter_query = combo_column_name.Text & " LIKE '" & s_type & System.Text.RegularExpressions.Regex.Replace(search_text.Text, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
            ' Numeric columns use equality on Val of the text, so "57x" gives num = 57 and "abc"
            ' gives num = 0.
            If dt.Columns(combo_column_name.Text).DataType Is GetType(Int32) Or dt.Columns(combo_column_name.Text).DataType Is GetType(Int32) Then _
           filter_query = combo_column_name.Text & " = " & Val(search_text.Text).ToString
        Catch ex As Exception
        End Try
        ' A column that cannot be found throws inside the Try, leaving filter_query empty, so the
        ' filter is cleared rather than left at its old value.
        bs.Filter = filter_query
        bs.Sort = combo_column_name.Text & "  ASC"
    End Sub


    ''' <summary>
    ''' Hides the request list and loads the loans of the current customer, without the recolouring
    ''' and permission steps that Button5_Click adds.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)

        Panel2.Hide()
        customer_data_loader()
    End Sub


    ''' <summary>
    ''' When the list closes, the details panel is enabled only if the filter left at least one
    ''' request. Otherwise the empty-selection message covers it.
    ''' </summary>
    Private Sub Panel2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.VisibleChanged
        If Panel2.Visible = False Then

            If Vam_requestBindingSource.Count > 0 Then
                Panel4.Enabled = True
                msg_Panel4.Hide()
            Else

                Panel4.Enabled = False
                msg_Panel4.Show()
                msg_Panel4.BringToFront()
            End If
        Else
            ' When the list opens, the status colours are refreshed for the current request.
            validatte()

        End If
    End Sub


    ''' <summary>
    ''' Plays the first tutorial video for this screen if the file exists, otherwise tells the user
    ''' it is missing.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)
        Try
            Dim movie_path As String = pathh("\data\help\movie\data\tutorial\1003\1.wmv")
            If File.Exists(movie_path) Then
                movie_player(movie_path)
            Else
                MsgBox("کاربر گرامی: فایل راهنما وجود ندارد یا حذف شده ویا نصب نشده است" _
                 , MsgBoxStyle.Information, "")
            End If

        Catch ex As Exception
            msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same as Button1_Click_2 but plays the second tutorial video of the set.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)
        Try
            Dim movie_path As String = pathh("\data\help\movie\data\tutorial\1003\2.wmv")
            If File.Exists(movie_path) Then
                movie_player(movie_path)
            Else
                MsgBox("کاربر گرامی: فایل راهنما وجود ندارد یا حذف شده ویا نصب نشده است" _
                 , MsgBoxStyle.Information, "")
            End If

        Catch ex As Exception
            msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the loan form in "new" mode for the current request. It refuses when the request
    ''' status text lacks the fragment that marks a request still waiting, the same value the delete
    ''' path writes back.
    ''' </summary>
    Private Sub f2Button2_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles m_3_3_3.Click

        Try

            msg_Panel3.Show()

            msg_Panel3.Refresh()
            If Not request_st_tb.Text.Contains("در") Then
                MsgBox("کاربر گرامی : برای این تقاضا قبلا وام پرداخت شده است و امکان پرداخت مجدد وام وجود ندارد", _
                 MsgBoxStyle.Information, "خطا")

                ' The early exit skips the final Hide, so the message panel is closed here first.
                msg_Panel3.Hide()
                Exit Sub
            End If

            vam.action_type_lbl.Text = "new"
            ' vam is the form's default instance. Disposing it after the modal dialog makes the
            ' next use create a fresh form.
            vam.ShowDialog()
            vam.Dispose()
            ' Reloads everything so the new loan and the request's changed status appear.
            data_loader2(sender, e)


        Catch ex As Exception
            msg(ex.ToString)
        End Try


        msg_Panel3.Hide()

    End Sub

    ''' <summary>
    ''' Reloads requests and loans, then finds the same request again by writing its number into the
    ''' search box with the num column selected. That raises TextChanged, which filters to num =
    ''' that value, and Button5_Click then loads and selects it.
    ''' </summary>
    Sub data_loader2(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Captured before reloading so the same request can be located after Fill.
        Dim request_num As Integer = Val(Me.requestNumLabel1.Text)
        customer_data_loader()

        Me.Vam_requestTableAdapter.Fill(Cyvoro.vam_request)
        Me.ComboBox2.SelectedIndex = ComboBox2.FindStringExact("num")
        Me.TextBox1.Text = request_num.ToString

        Button5_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Opens the guarantor form, but only when the current customer has at least one loan loaded.
    ''' </summary>
    Private Sub f5Button8_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles m_3_3_4.Click

        If Cyvoro.vamtotalrep.Rows.Count = 0 Then
            MsgBox("هیچ وامی انتخاب نشده است", _
             MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Try
            vam_zamen.ShowDialog()
            vam_zamen.Dispose()

        Catch ex As Exception
            msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the loan form in "edit" mode for the current loan and reloads the customer's loans
    ''' afterwards.
    ''' </summary>
    Private Sub f3Button9_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles m_3_3_2.Click

        Try
            If Cyvoro.vamtotalrep.Rows.Count = 0 Then
                msg_Panel3.Hide()
                MsgBox("کاربر گرامی :اطلاعاتی برای اصلاح وجود ندارد", _
                MsgBoxStyle.Information, "خطا")
                Exit Sub
            End If


            ' When installments have already been paid on the loan, the user is warned and the
            ' form is tagged "lock_form" before it opens in edit mode. The form still opens.
            If Val(Me.SumOfqest_amountLabel1.Text) > 0 Then

                MsgBox(": کاربر گرامی " & vbNewLine & " مبلغ " & format_number(Me.SumOfqest_amountLabel1.Text) & " ریال " & _
                        "بابت اقساط این وام پرداخت شده است " & vbNewLine & "پس امکان اصلاح اطلاعات آن وجود ندارد. اگر میخواهید این وام را اصلاح کنید" & vbNewLine & " ابتدا باید همه اقساط آنرا حذف نمایید" _
                 , MsgBoxStyle.Information, "")


                vam.Tag = "lock_form"
            End If


            msg_Panel3.Show()
            msg_Panel3.Refresh()


            ' The edit path refreshes only vamtotalrep, not the request table, since it does not
            ' touch the request's status here.
            vam.action_type_lbl.Text = "edit"
            vam.ShowDialog()
            vam.Dispose()
            customer_data_loader()

        Catch ex As Exception
            msg(ex.ToString)
        End Try

        msg_Panel3.Hide()

    End Sub


    ''' <summary>
    ''' Panel3 is shown exactly when Panel4 is enabled, so both follow Panel2_VisibleChanged.
    ''' </summary>
    Private Sub Panel4_EnabledChanged(ByVal sender As Object, _
     ByVal e As System.EventArgs) Handles Panel4.EnabledChanged
        Try
            Panel3.Visible = Panel4.Enabled
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prints the customer account report through print_select. It passes the table name, row
    ''' filter, connection string, title, permission flag with code 37, and the three date texts,
    ''' all joined with "@", in its Tag.
    ''' </summary>
    Private Sub گزارشکارکردحسابمشتریToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)

        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", _
             MsgBoxStyle.Information, "")
            Exit Sub

        End If

        Dim print_select As New olampus_ns.print_select

        Dim ds_t, dates, datee, ks As String
        ds_t = "از تاریخ: " & d
        datee = "تا تاریخ: " & dd
        ks = "تاریخ گزارش: " & current_date_read("olampus")


        print_select.Tag = Cyvoro.gh_customer.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@ گزارش کارکرد حساب مشتریان @p@" & version_permission_enabler(ver_line_reader(37)).ToString & "37" & "@" & ds_t & "@" & datee & "@" & ks

        ' Writes the customer table to XML for print_select to read, then stores the help-video
        ' path in setting slot 26 before the dialog opens.
        grid_print_data_to_xml(Cyvoro, Cyvoro.gh_customer.TableName)


        sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        print_select.ShowDialog()

    End Sub

    ''' <summary>
    ''' Fills the named text components of a saved report layout with the company name and date
    ''' range. It then binds the whole dataset and shows the preview modally.
    ''' </summary>
    Private Sub گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)


        Dim text1 As New Stimulsoft.Report.Components.StiText
        show_hide_progress(1)
        Try
            StiReport1.Load(pathh("\data\rep\karkard_hesab_all_la.mrt"))
            ' GetComponentByName returns Nothing for a name missing from the layout, so the .Text
            ' assignment throws and the error is shown through msg.
            CType(StiReport1.GetComponentByName("sa_name"), StiText).Text = company_name_read("olampus")
            CType(StiReport1.GetComponentByName("start_date_tb"), StiText).Text = "از تاریخ: " & d

            CType(StiReport1.GetComponentByName("end_date_tb"), StiText).Text = "تا تاریخ: " & dd


            StiReport1.RegData(Cyvoro)
            show_hide_progress(2)
            StiReport1.Show(True)

        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' Loads the deposit and withdrawal rows of the current account between d and dd. It stamps the
    ''' company name and range texts into every row for the report to print.
    ''' </summary>
    Private Sub لیستواریزوبرداشتهاینقدیToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)
        Dim givt As New cyvoroTableAdapters.givtakeTableAdapter


        show_hide_progress(1)
        Try

            givt.FillBy_date(Cyvoro.givtake, New System.Nullable(Of Integer)(CType(Val(account_num_tb.Text), Integer)), d, dd)

            StiReport1.Load(pathh("\data\rep\karkard_hesab.mrt"))

            For Each item As DataRow In Cyvoro.givtake.Rows
                item("s_name") = company_name_read(soft_title)


                item("start") = "از تاریخ:" & d

                item("end") = "تا تاریخ:" & dd
            Next
            ' AcceptChanges keeps the stamped values without leaving the rows marked as modified.
            Cyvoro.givtake.AcceptChanges()


            'گزارشات   
            StiReport1.RegData(Cyvoro)

            show_hide_progress(2)
            StiReport1.Show(True)



        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' Loads one attached image of the customer in num_TextBox3 into PictureBox1. The third
    ''' argument selects which attachment.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button7.Click
        Try


            Me.PictureBox1.Image = CType(att_selectable_loader("customer_info", Me.num_TextBox3.Text, "نمون"), Image)


        Catch ex As Exception
            msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Also called by Timer1_Tick for the automatic picture change.
    ''' </summary>
    Private Sub p1Button10_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button10.Click
        Try
            Me.PictureBox1.Image = CType(att_selectable_loader("customer_info", Me.num_TextBox3.Text, "عکس متقا"), Image)
        Catch ex As Exception
            msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the deposit and withdrawal form modally.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)

        variz_bardasht.ShowDialog()

    End Sub

    ''' <summary>
    ''' Validate and EndEdit push pending grid edits into the data row before Update writes the
    ''' request table to the database.
    ''' </summary>
    Private Sub Vam_requestBindingNavigatorSaveItem_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs)
        Me.Validate()
        Me.Vam_requestBindingSource.EndEdit()
        Me.Vam_requestTableAdapter.Update(Me.Cyvoro.vam_request)

    End Sub

    Private Sub Vam_requestBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, _
    ByVal e As System.EventArgs)
        Me.Validate()
        Me.Vam_requestBindingSource.EndEdit()
        Me.Vam_requestTableAdapter.Update(Me.Cyvoro.vam_request)

    End Sub

    ''' <summary>
    ''' Each change of the current request recolours the status boxes. Errors are ignored because
    ''' this can fire while bound controls are still empty.
    ''' </summary>
    Private Sub Vam_requestBindingSource_CurrentChanged(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Vam_requestBindingSource.CurrentChanged
        Try
            validatte()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Colours both status boxes green when request_st2_tb contains the waiting-status fragment,
    ''' red otherwise. Note that f2Button2_Click tests request_st_tb instead.
    ''' </summary>
    Sub validatte()

        If Not request_st2_tb.Text.Contains("در") Then
            request_st_tb.BackColor = Color.Red
            request_st2_tb.BackColor = Color.Red


        Else
            request_st_tb.BackColor = Color.LightGreen
            request_st2_tb.BackColor = Color.LightGreen
        End If
    End Sub

    ''' <summary>
    ''' Deletes the current loan only when no installment amount is recorded. It then resets the
    ''' request to the waiting status so a new loan can be issued.
    ''' </summary>
    Private Sub f4Button3_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles m_3_3_1.Click

        If Cyvoro.vamtotalrep.Rows.Count = 0 Then
            MsgBox("اطلاعاتی برای حذف وجود ندارد", _
            MsgBoxStyle.Information, "")
            Exit Sub
        End If

        If Val(Me.SumOfqest_amountLabel1.Text) > 0 Then

            MsgBox(": کاربر گرامی " & vbNewLine & " مبلغ " & format_number(Me.SumOfqest_amountLabel1.Text) & " ریال " & _
                    "بابت اقساط این وام پرداخت شده است " & vbNewLine & "پس امکان حذف آن وجود ندارد. اگر میخواهید این وام را حذف کنید" & vbNewLine & " ابتدا باید همه اقساط آنرا حذف نمایید" _
             , MsgBoxStyle.Information, "")

            Exit Sub
        End If


        ' This local variable hides the form named vam inside this method, so vam here is the
        ' table adapter.
        Dim vam As New cyvoroTableAdapters.vamTableAdapter

        Try
            If MsgBox("آیا مطمئن هستید میخواهید وام انتخاب شده را حذف کنید؟", MsgBoxStyle.OkCancel, "اخطار جدی") = MsgBoxResult.Ok Then
                ' The return value is the number of deleted rows, so 0 means nothing matched the
                ' loan number.
                If vam.DeleteQuery(Val(Me.vam_numLabel.Text)) > 0 Then
                    ' Writes back the same waiting value that f2Button2_Click and validatte look
                    ' for. If no request row was updated, the user is asked to change the status
                    ' by hand.
                    If Me.Vam_requestTableAdapter.UpdateQuery_paid_status("در انتظار", CType(Val(requestNumLabel1.Text), Integer)) = 0 Then


                        MsgBox("کاربر گرامی:" & vbNewLine & "بطور خودکار نتوانستم وضعیت تقاضا را تغییر دهم" & vbNewLine & "آنرا خودتان از قسمت تغییر وضعیت تقاضای وام تغییر دهید" _
                         , MsgBoxStyle.Information, "")
                    End If

                    data_loader2(sender, e)
                Else
                    MsgBox("بدلیل نا معلوم قادر به حذف وام مورد نظر شما نیستم" & vbNewLine & "لطفا این صفحه را بسته و مجددا تلاش نمایید" _
             , MsgBoxStyle.Information, "")
                End If

            End If
        Catch ex As Exception
            msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Each print handler below builds its own local StiReport1, which hides the form's field of
    ''' that name. It registers the whole dataset, loads a layout file, fills the print date and
    ''' company name, and shows the preview modally.
    ''' </summary>
    Private Sub چاپاطلاعاتواموضامنینToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles چاپاطلاعاتواموضامنینToolStripMenuItem.Click
        Dim text1 As New Stimulsoft.Report.Components.StiText
        Dim text_of_date_gh_customer As New Stimulsoft.Report.Components.StiText
        Dim StiReport1 As New Stimulsoft.Report.StiReport()
        If Cyvoro.vamtotalrep.Rows.Count = 0 Then
            MsgBox("کاربر گرامی: اطلاعاتی برای چاپ وجود ندارد", _
             MsgBoxStyle.Information, "هشدار")
            Exit Sub
        End If
        Try
            ' Guarantors are loaded for the current loan number before the data is registered, so
            ' the layout sees only that loan's guarantors.
            Vam_zamenTableAdapter.FillBy_vamnum(Cyvoro.vam_zamen, _
                          New System.Nullable(Of Integer)(CType(Val(vam_numLabel.Text), Integer)))


            show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(pathh("\data\rep\lang\fa.xml"))

            StiReport1.RegData(Cyvoro)
            'گزارشات
            StiReport1.Load(pathh("\data\rep\vam_zamen_l.mrt"))
            CType(StiReport1.GetComponentByName("print_date"), StiText).Text = "تاریخ چاپ: " & current_date_read(olampus_ns.public_objects.soft_title)
            CType(StiReport1.GetComponentByName("company_name"), StiText).Text = company_name_read("olampus")
            ' The progress window is closed before the modal preview and again after the Try, so
            ' it also closes when an error occurs.
            show_hide_progress(2, "در حال آماده سازی گزارش...")
            StiReport1.Show(True)
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2, "در حال آماده سازی گزارش...")

    End Sub

    ''' <summary>
    ''' Prints the single-loan layout from the already loaded vamtotalrep without reloading
    ''' guarantors.
    ''' </summary>
    Private Sub چاپاطلاعاتوامToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles چاپاطلاعاتوامToolStripMenuItem.Click


        Dim text1 As New Stimulsoft.Report.Components.StiText
        Dim text_of_date_gh_customer As New Stimulsoft.Report.Components.StiText
        Dim StiReport1 As New Stimulsoft.Report.StiReport()
        If Cyvoro.vamtotalrep.Rows.Count = 0 Then
            MsgBox("کاربر گرامی: اطلاعاتی برای چاپ وجود ندارد", _
             MsgBoxStyle.Information, "هشدار")
            Exit Sub
        End If
        Try


            show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(pathh("\data\rep\lang\fa.xml"))

            StiReport1.RegData(Cyvoro)
            'گزارشات
            StiReport1.Load(pathh("\data\rep\vam_single.mrt"))
            CType(StiReport1.GetComponentByName("print_date"), StiText).Text = "تاریخ چاپ: " & current_date_read(olampus_ns.public_objects.soft_title)
            CType(StiReport1.GetComponentByName("company_name"), StiText).Text = company_name_read("olampus")
            show_hide_progress(2, "در حال آماده سازی گزارش...")
            StiReport1.Show(True)
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2, "در حال آماده سازی گزارش...")

    End Sub

    ''' <summary>
    ''' Same as the guarantor print above, but with the portrait layout file.
    ''' </summary>
    Private Sub چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Click
        Dim text1 As New Stimulsoft.Report.Components.StiText
        Dim text_of_date_gh_customer As New Stimulsoft.Report.Components.StiText
        Dim StiReport1 As New Stimulsoft.Report.StiReport()
        If Cyvoro.vamtotalrep.Rows.Count = 0 Then
            MsgBox("کاربر گرامی: اطلاعاتی برای چاپ وجود ندارد", _
             MsgBoxStyle.Information, "هشدار")
            Exit Sub
        End If
        Try


            Vam_zamenTableAdapter.FillBy_vamnum(Cyvoro.vam_zamen, _
                                       New System.Nullable(Of Integer)(CType(Val(Me.vam_numLabel.Text), Integer)))
            show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(pathh("\data\rep\lang\fa.xml"))

            StiReport1.RegData(Cyvoro)
            'گزارشات
            StiReport1.Load(pathh("\data\rep\vam_zamen_p.mrt"))
            CType(StiReport1.GetComponentByName("print_date"), StiText).Text = "تاریخ چاپ: " & current_date_read(olampus_ns.public_objects.soft_title)
            CType(StiReport1.GetComponentByName("company_name"), StiText).Text = company_name_read("olampus")
            show_hide_progress(2, "در حال آماده سازی گزارش...")
            StiReport1.Show(True)
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2, "در حال آماده سازی گزارش...")

    End Sub

    ''' <summary>
    ''' Prints the installment commitment form for the current loan.
    ''' </summary>
    Private Sub فرمتعهدپرداختاقساطToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles فرمتعهدپرداختاقساطToolStripMenuItem.Click
        Dim text1 As New Stimulsoft.Report.Components.StiText
        Dim text_of_date_gh_customer As New Stimulsoft.Report.Components.StiText
        Dim StiReport1 As New Stimulsoft.Report.StiReport
        If Cyvoro.vamtotalrep.Rows.Count = 0 Then
            MsgBox("کاربر گرامی: اطلاعاتی برای چاپ وجود ندارد", _
             MsgBoxStyle.Information, "هشدار")
            Exit Sub
        End If
        Try


            Vam_zamenTableAdapter.FillBy_vamnum(Cyvoro.vam_zamen, _
                                       New System.Nullable(Of Integer)(CType(Val(Me.vam_numLabel.Text), Integer)))




            ' When the loan has no guarantors, a placeholder row with "0" and dashes is added so
            ' the layout still has a guarantor row to print. The row stays in vam_zamen until the
            ' next guarantor fill.
            If Cyvoro.vam_zamen.Rows.Count = 0 Then
                Dim row As DataRow
                row = Cyvoro.vam_zamen.NewRow
                row(0) = "0"
                row(1) = "-"

                row(4) = "-"
                row(5) = "-"
                row(6) = "-"
                row(7) = "-"

                Cyvoro.vam_zamen.Addvam_zamenRow(row)

            End If

            ' Narrows vamtotalrep to the single current loan before printing. DataGridView2 then
            ' shows only that loan until the customer is loaded again.
            VamtotalrepTableAdapter.FillBy_num(Cyvoro.vamtotalrep, Val(Me.vam_numLabel.Text))

            show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(pathh("\data\rep\lang\fa.xml"))

            StiReport1.RegData(Cyvoro)
            'گزارشات
            StiReport1.Load(pathh("\data\rep\vam_tahod.mrt"))
            CType(StiReport1.GetComponentByName("print_date"), StiText).Text = "تاریخ چاپ: " & current_date_read(olampus_ns.public_objects.soft_title)
            CType(StiReport1.GetComponentByName("company_name"), StiText).Text = company_name_read("olampus")
            show_hide_progress(2, "در حال آماده سازی گزارش...")
            StiReport1.Show(True)
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2, "در حال آماده سازی گزارش...")

    End Sub

    ''' <summary>
    ''' Prints the loan delivery receipt from the loaded tables.
    ''' </summary>
    Private Sub برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem.Click
        Dim text1 As New Stimulsoft.Report.Components.StiText
        Dim text_of_date_gh_customer As New Stimulsoft.Report.Components.StiText
        Dim StiReport1 As New Stimulsoft.Report.StiReport


        If Cyvoro.vamtotalrep.Rows.Count = 0 Then
            MsgBox("کاربر گرامی: اطلاعاتی برای چاپ وجود ندارد", _
             MsgBoxStyle.Information, "هشدار")
            Exit Sub
        End If
        Try

            show_hide_progress(1, "در حال آماده سازی گزارش...")
            Stimulsoft.Report.StiConfig.LoadLocalization(pathh("\data\rep\lang\fa.xml"))

            StiReport1.RegData(Cyvoro)
            'گزارشات
            StiReport1.Load(pathh("\data\rep\vam_resid.mrt"))
            CType(StiReport1.GetComponentByName("print_date"), StiText).Text = "تاریخ چاپ: " & current_date_read(olampus_ns.public_objects.soft_title)
            CType(StiReport1.GetComponentByName("company_name"), StiText).Text = company_name_read("olampus")
            show_hide_progress(2, "در حال آماده سازی گزارش...")
            StiReport1.Show(True)
        Catch ex As Exception
            msg(ex.ToString)
        End Try
        show_hide_progress(2, "در حال آماده سازی گزارش...")
    End Sub

    ''' <summary>
    ''' Passes the current loan number to the installment paper form through its Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        vam_paper_print.Tag = vam_numLabel.Text
        vam_paper_print.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the rep report menu under Button4. F8 reaches it too.
    ''' </summary>
    Private Sub f8Button4_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button4.Click


        button_context_menu(Button4, Me.rep)


    End Sub

    ''' <summary>
    ''' Loads the attachment selected by this button's category text for the current customer.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button12.Click
        Try


            Me.PictureBox1.Image = CType(att_selectable_loader("customer_info", Me.num_TextBox3.Text, "مهر"), Image)


        Catch ex As Exception
            msg(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Handling DataError with an empty body stops the grid from showing its default error dialog
    ''' for bad cell values.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    ''' <summary>
    ''' With auto-change on, a cell change starts Timer1 rather than loading at once. The image then
    ''' loads when the timer ticks, and changes made while it runs cause no extra loads.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        Try
            If auto_change_pic_cb.Checked Then
                Timer1.Start()
            End If
        Catch ex As Exception
            ' If starting the timer fails, automatic loading is turned off.
            auto_change_pic_cb.Checked = False
        End Try
    End Sub
    ''' <summary>
    ''' Stops first, so each start gives exactly one image load for whatever row is current at the
    ''' tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        p1Button10_Click(sender, e)
    End Sub

    

  
    ''' <summary>
    ''' The help menu handlers below each play one tutorial video from the 1006 folder, without
    ''' checking that the file exists.
    ''' </summary>
    Private Sub روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p6p_4_6_vam_type.wmv"))
    End Sub

    Private Sub نکاتتکمیلیToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles نکاتتکمیلیToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p7p_4_7_vam_give_simple.wmv"))
    End Sub

    Private Sub روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p8p_4_8_vam_give_karmozd_advance.wmv"))
    End Sub

    Private Sub روشپرداختچکخودمانبهمشتریToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشپرداختچکخودمانبهمشتریToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p9p_4_9_vam_give_karmozd_formula.wmv"))
    End Sub

    Private Sub روشثبتچکهایبرگشتیمشتریانToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشثبتچکهایبرگشتیمشتریانToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p10p_4_10_vam_give_change_vam_code.wmv"))

    End Sub

    Private Sub روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p11p_4_11_vam_edit_delete.wmv"))
    End Sub

   
    ''' <summary>
    ''' Opens the help video menu under Button1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button1.Click

        button_context_menu(Button1, help_cmenu)

    End Sub

    Private Sub روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p12p_4_12_vam_zamen_save.wmv"))
    End Sub

    Private Sub روشچاپاطلاعاتضامنهاToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشچاپاطلاعاتضامنهاToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p13p_4_13_vam_zamen_print.wmv"))
    End Sub

    Private Sub روشچاپفرمتعهدرسیدوToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشچاپفرمتعهدرسیدوToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p14p_4_14_vam_prints.wmv"))
    End Sub

    Private Sub روشچاپدفترچهاقساطToolStripMenuItem_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles روشچاپدفترچهاقساطToolStripMenuItem.Click
        movie_player(pathh("\data\help\movie\data\tutorial\1006\p15p_4_15_vam_aqsat_papers_prints.wmv"))
    End Sub

    
End Class
