''' <summary>
''' Search, print, attachment and SMS screen over the customer table Cyvoro.info, which
''' InfoBindingSource binds to DataGridView1. On load the grid layout is restored and the two search
''' combos are filled. Button1 hands the chosen column and the search text to data_filler, which
''' refills Cyvoro.info. Enter and, with auto search on, every text change also run Button1. The
''' print, attachment and SMS handlers act either on every row loaded in Cyvoro.info or on the
''' current record, read through numLabel3 and the other labels. The grid layout is saved on closing
''' under the same Me.Name key that load reads.
''' </summary>
Public Class search_print_customer

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Both combos are filled together by search_combo_loader, so they line up by index.
        ' ComboBox2's text is then used as a real grid column name, both here and in the search.
        ComboBox2.SelectedIndex = ComboBox1.SelectedIndex
        Try
            ' Scrolls the grid so the chosen search column is the first one visible. If the name
            ' is not a grid column, or the column cannot be scrolled to, the exception is
            ' swallowed.
            DataGridView1.FirstDisplayedScrollingColumnIndex = DataGridView1.Columns(ComboBox2.Text).Index
        Catch ex As Exception
        End Try
    End Sub

    Private Sub search_print_customer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The key must stay Me.Name to match grid_sett_loader at load, or the saved layout
            ' will not be found next time.
            public_objects.major.grid_sett_saver(DataGridView1, Me.Name)
        Catch ex As Exception
        End Try
    End Sub

    'بارگذاری اطلاعات جستجو و لیست اعضاء
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            public_objects.major.grid_sett_loader(DataGridView1, Me.Name, Cyvoro.info, True, InfoBindingSource)
        Catch ex As Exception
        End Try

        ' Must run before the index is set below. Setting ComboBox1.SelectedIndex to 0 raises
        ' SelectedIndexChanged, which syncs ComboBox2 and scrolls the grid. Index 0 needs at least
        ' one loaded item.
        public_objects.major.search_combo_loader(Cyvoro.info, ComboBox1, ComboBox2)

        ComboBox1.SelectedIndex = 0

        main.msg_panelPanel3.Hide()
    End Sub

    'جستجوی اعضاء در دیتاگرید
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' -1 means no search column is chosen. data_filler relies on ComboBox2, which mirrors this
        ' choice.
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی: نوع آیتم جستجو انتخاب نشده است", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        public_objects.major.data_filler(Cyvoro.info, ComboBox2, TextBox1, CheckBox1, My.Settings.mainConnectionString)
    End Sub

    'چاپ کارت اعضاء
    Private Sub چاپکارتاعضاءToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles چاپکارتاعضاءToolStripMenuItem.Click
        Dim img As New Stimulsoft.Report.Components.StiImage
        Dim customer_pic As New Stimulsoft.Report.Components.StiImage
        ' Clears temporary attachment files before the pictures for every card are loaded again.
        Global.oranus_att.public_objects.del_temp_zamimeh()

        If DataGridView1.RowCount = 0 Then
            MsgBox("اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' The dataset is registered before the template is loaded, so the report's customer_info
        ' data source resolves to Cyvoro.info.
        StiReport1.RegData(Me.Cyvoro)
        Dim rep_path As String = Application.StartupPath + "\data\rep\customer_card.mrt"
        StiReport1.Load(rep_path)
        CType(StiReport1.GetComponentByName("logo_pic"), Stimulsoft.Report.Components.StiImage).File = Application.StartupPath + "\data\pics\arm.jpg"
        customer_pic = CType(StiReport1.GetComponentByName("customer_pic"), Stimulsoft.Report.Components.StiImage)
        ' The byte-array picture column is added only on the first card print. Later prints reuse
        ' it and overwrite its values.
        If Cyvoro.info.Columns.Item("pic_path") Is Nothing Then
            Cyvoro.info.Columns.Add("pic_path", GetType(Byte()), "")
            If DataGridView1.Columns.Contains("pic_path") Then DataGridView1.Columns("pic_path").Visible = False ' Mono's grid adds no column for it
        End If
        Dim aa As String

        For i = 0 To Cyvoro.info.Rows.Count - 1 Step 1
            ' Moving the binding position makes numLabel3 show row i's num, which the loader below
            ' reads. With three rows, positions 0, 1 and 2 fetch three different pictures. Without
            ' this step, every card would get the same record's picture.
            InfoBindingSource.Position = i
            Try
                ' On failure the error is shown and aa is cleared, so the placeholder check below
                ' takes over.
                aa = Global.oranus_att.public_objects.att_selectable_loader_filename("customer_info", numLabel3.Text, "عکس متقا", public_objects.major.pathh("\data\pics\no_customer.jpg"))
            Catch ex As Exception
                public_objects.major.msg(ex.ToString)
                aa = ""
            End Try
            ' Covers a cleared path, a missing file and a loader result that no longer exists on
            ' disk. Each of these ends with the no_customer placeholder image.
            If Not System.IO.File.Exists(aa) Then
                aa = public_objects.major.pathh("\data\pics\no_customer.jpg")
            End If
            ' The Using block disposes the bitmap once its bytes are copied, so the image file is
            ' not left locked.
            Using bmp As System.Drawing.Image = System.Drawing.Bitmap.FromFile(aa)
                Cyvoro.info.Rows(i).Item("pic_path") = public_objects.major.BmpToBytes_MemStream(bmp)
            End Using
            ' Marks the injected picture bytes as unchanged, so they are not left as pending edits
            ' on the rows.
            Cyvoro.info.AcceptChanges()
        Next
        ' Binds the report image to the new column, prefixed by the table name the report knows.
        customer_pic.DataColumn = "customer_info.pic_path"
        StiReport1.Show(True)
    End Sub
   

    'چاپ لیست اعضاء
    Private Sub گزارشهایدلخواهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشهایدلخواهToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim aa As New olampus_ns.print_select
        ' print_select reads its settings from a Tag split on "@". The permission value is
        ' followed directly by "37", the same number passed to ver_line_reader.
        aa.Tag = Cyvoro.info.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@ مشخصات اعضاء @p@" + public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString() + "37"
        ' Writes the currently loaded rows out before the print dialog opens, so the dialog sees
        ' the latest search result.
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.info.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        aa.ShowDialog()
    End Sub

    'Button3Click Event Handler
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reloads the table through the adapter, replacing whatever subset the last search left in
        ' Cyvoro.info.
        InfoTableAdapter.Fill(Cyvoro.info)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : هیچ عضوی را انتخاب نکرده اید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        public_objects.major.show_hide_object_progress(0, Button5, "در حال آماده سازی ضمیمه ها ...")

        Dim attachment_form As New Global.oranus_att.attachment_new
        ' The Tag is made of the table name, the current record's num, the permission value with
        ' "6" appended, a caption holding the last name, and the section key, all joined by "@".
        attachment_form.Tag = "customer_info" + "@" + numLabel3.Text + "@" + public_objects.major.version_permission_enabler(public_objects.ver_line_reader(6)).ToString() + "6@ -عضو آقای / خانم :  " + lnameLabel4.Text + "@customer_section"
        attachment_form.ShowDialog()
        ' Runs only after the modal attachment dialog closes, which restores Button5 from its
        ' progress state.
        public_objects.major.show_hide_object_progress(1, Button5, "در حال آماده سازی ضمیمه ها ...")
    End Sub

    'جستجوی اتوماتیک
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Select Case e.KeyCode
            ' Enter runs exactly the same path as Button1, including the check for a chosen
            ' column.
            Case Keys.Enter : Button1_Click(sender, e)
        End Select
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try

            ' With auto search on, each keystroke runs a full data_filler query.
            If auto_searchCheckBox2.Checked = True Then Button1_Click(sender, e)
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    'ارسال پیام به اعضاء
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        public_objects.major.button_context_menu(Button2, sms_send_menu)
    End Sub

    'چاپ کارت اعضاء و گزارش های دلخواه
    ' The print button's click prints the list; its right button opens print_strip.
    Private Sub Button4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseUp
        ' Only the right button opens the menu. A left click reaches f8Button4_Click through
        ' Button4.Click.
        If e.Button = MouseButtons.Right Then public_objects.major.button_context_menu(Button4, print_strip)
    End Sub

    'تصویر کوچک عضو
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Try
            If CheckBox2.Checked = True Then
                Try
                    ' The thumbnail is loaded only while the box is checked. Each record change
                    ' unchecks it, so a picture never stays on screen for another member.
                    PictureBox1.Image = Global.oranus_att.public_objects.att_selectable_loader("customer_info", numLabel3.Text, "عکس متقا")
                Catch ex As Exception
                End Try
                PictureBox1.Show()
            Else
                PictureBox1.Hide()
            End If
        Catch ex As Exception
        End Try
    End Sub

    'F8 - چاپ لیست اعضاء
    Private Sub f8Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim xxx As New olampus_ns.print_select
        Dim a As String = "تاریخ گزارش: " + public_objects.major.current_date_read("olampus")
        Dim b As String = "ساعت چاپ: " + Format(Now, "HH:mm:ss")
        Dim c As String = "نام کاربر: " + public_objects.major.current_user_read("olampus")

        ' Same Tag layout as the plain list print, with report date, print time and user added. It
        ' ends with "True@ASC,num", which the print form receives for ordering by num.
        xxx.Tag = Cyvoro.info.TableName + "@num<1100@" + My.Settings.mainConnectionString + "@ لیست مشخصات مشتریان @p@" + public_objects.major.version_permission_enabler(public_objects.ver_line_reader(37)).ToString() + "37@" + a + "@" + b + "@" + c + "@" + "True@ASC,num"
        public_objects.major.grid_print_data_to_xml(Cyvoro, Cyvoro.info.TableName)
        public_objects.major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        xxx.ShowDialog()
    End Sub

    Private Sub ارسالپیامکبهجدولبالاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهجدولبالاToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : مشترکی برای ارسال پیامک وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim rec As Dictionary(Of String, String) = New Dictionary(Of String, String)
        Dim ii As Integer
        Dim g As New olampus_ns.group_sending_program
        Try
            ' This walks every row loaded in Cyvoro.info, meaning the last search result, not
            ' only the selected grid row. Each row is then queried again by num to get the full
            ' record.
            For Each crow As DataRow In Cyvoro.info
                ' num is passed through dt_compute_to_double and then CInt, so a stored 12.0
                ' becomes 12 for the lookup query.
                ii = CInt(public_objects.major.dt_compute_to_double(crow.Item("num")))
                rec = public_objects.major.sql_dic_return_query(Cyvoro.info.TableName, Cyvoro.info.TableName + ".*", "num=" + ii.ToString, My.Settings.mainConnectionString, 0)
                public_objects.major.sms_list_adder( _
                CInt(crow.Item("num")), _
                rec.Item("f_name"), _
                rec.Item("l_name"), _
                CInt(rec.Item("num")), _
                98, _
                rec.Item("mobile"), _
                " " + vbNewLine + public_objects.major.company_name_read("olampus"), _
                public_objects.major.current_date_read("olampus"), _
                "ارسال به اعضاء در تاریخ : " + public_objects.major.current_date_read("olampus"), _
                rec.Item("group_name"), _
                CInt(Val(rec.Item("group_code"))), _
                My.Settings.mainConnectionString _
                )

            Next
            ' The list is saved only after every row has been added. An exception in any row jumps
            ' to the catch, so nothing is saved and the sending form does not open.
            public_objects.major.sms_xml_saver()
            g.Tag = "ارسال به اعضاء در تاریخ : " + public_objects.major.current_date_read("olampus")
            g.ShowDialog()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub ارسالپیامکبهردیفانتخابیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ارسالپیامکبهردیفانتخابیToolStripMenuItem.Click
        If Cyvoro.info.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : مشترکی برای ارسال پیامک وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim x As New olampus_ns.unit_sms_sender
        ' Val keeps only the leading numeric part and drops leading zeros, so "0123" becomes
        ' "123". An empty label leaves the Tag unset, and the form opens with nothing filled in.
        If moblie_lbl.Text <> "" Then
            x.Tag = Val(moblie_lbl.Text).ToString + "@" + "از افتتاح حساب شما متشکریم" + vbNewLine + public_objects.major.company_name_read("olampus")
        End If

        ' Opened modeless, unlike the other dialogs here, so the search form stays usable behind
        ' it.
        x.Show()
        x.BringToFront()
    End Sub

    Private Sub InfoBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoBindingSource.PositionChanged
        ' Unchecking hides the thumbnail through CheckBox2_CheckedChanged whenever the current
        ' record changes.
        CheckBox2.Checked = False
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1003\p13p_2_13_input_data_search_print.wmv"))
    End Sub
End Class
