''' <summary>
''' Lets the user preview, configure and print cheques built from the rows chosen on info_print.
''' sp_adder fills the shared print table from the grid selection, lays out both reports for the
''' selected cheque kind and binds them to it. print_sub rebuilds cp_print before either print
''' button sends it out. The settings dialogs and the checkbox handler re-run the saver layout and
''' regenerate the documents so the preview follows the stored settings. can_save stays False during
''' loading so checkbox events raised then save nothing, and permission_sett runs after each action
''' to uncheck options left disabled.
''' </summary>
Public Class preview_form
    ''' <summary>
    ''' F9 path: the document is rebuilt first so the print dialog always works on current data and
    ''' layout.
    ''' </summary>
    Private Sub f9Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        major.show_hide_progress(1)

        print_sub()
        cp_print.PrintDialog()

        major.show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' Same as the F9 path, but prints straight away without a dialog.
    ''' </summary>
    Private Sub f7Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        major.show_hide_progress(1)

        print_sub()
        cp_print.Print()

        major.show_hide_progress(2)
    End Sub

    Public Sub print_sub()
        ' Binds cp_print to the shared Cyvoro3 dataset, applies the stored print layout of the
        ' selected cheque kind, then builds the document; any failure shows the full exception
        ' text.
        Try

            cp_print.DataSource = info_print.Cyvoro3
            saver.save2dev_cheque_print(major_me.selected_check_read(soft_title), cp_print, cheque_setting.panel_main)
            cp_print.CreateDocument()
            major.show_hide_progress(2)

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        ' A failure in memory_reducer is ignored so it cannot stop the permission refresh that
        ' follows.
        Try

            major.memory_reducer()

        Catch ex As Exception

        End Try


        permission_sett()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Kept False until the end of loading, so cb_CheckedChanged does nothing while the
        ' checkboxes get their initial states.
        can_save = False

        '/////////////////////////////////////////////////////////////////////////
        '//////////////تنظیم نمایش تعداد چک قابل چاپ در این صفحه
        '/////////////////////////////////////////////////////////////////////////
        Try
            chq_countLabel2.Text = cp.Pages.Count
            PrintControl1.PrintingSystem.ShowMarginsWarning = False
            cp_print.PrintingSystem.ShowMarginsWarning = False
        Catch ex As Exception

        End Try

        '/////////////////////////////////////////////////////////////////////////
        '//////////////تنظیم متن پشت نویسی چک
        '/////////////////////////////////////////////////////////////////////////
        Dim msg As String
        Try
            msg = major_me.posht_nevisi_text_read(soft_title)
            ' An empty stored endorsement text falls back to a fixed default phrase, the same one
            ' sp_adder uses.
            If msg = "" Then
                msg = "فاقد هر گونه خط خوردگی می باشد"
            End If
            TextBox1.Text = msg
        Catch ex As Exception
        End Try

        Try
            cp_print.DataSource = info_print.Cyvoro3
        Catch ex As Exception

        End Try

        can_save = True

        Me.permission_sett()
    End Sub

    Sub permission_sett()
        ' The gated options and their matching picture boxes go to versioning_control as parallel
        ' arrays, where index i of w pairs with index i of wp.
        Dim w(2) As Control
        w(0) = desc_label
        w(1) = user_pic
        w(2) = account_num_lbl

        Dim wp(2) As PictureBox
        wp(0) = desc_label_pb
        wp(1) = user_pic_pb
        wp(2) = account_num_lbl_pb

        versioning_control(w, wp)

        ' A disabled option is also unchecked so it cannot stay on; once can_save is True, this
        ' raises cb_CheckedChanged and stores the change.
        If Not desc_label.Enabled Then
            desc_label.Checked = False
        End If

        If Not user_pic.Enabled Then
            user_pic.Checked = False
        End If

        If Not account_num_lbl.Enabled Then
            account_num_lbl.Checked = False
        End If

    End Sub


    Private Sub f3Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' After the cheque settings dialog closes, the save handler runs so the print rows and
            ' preview are rebuilt with the new layout.
            cheque_setting.ShowDialog()
            f5SimpleButton4_Click(sender, e)
        Catch ex As Exception
            major.msg(ex.Message)
        End Try

        Me.permission_sett()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' Show instead of ShowDialog leaves the preview usable while the guide is open.
            print_guide.PictureBox1.Image = My.Resources.cheque_print
            print_guide.Show()
            print_guide.BringToFront()
        Catch ex As Exception
        End Try


    End Sub

    Private Sub info_print_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Each function key calls the handler whose name carries the same F-number, so keys and
        ' buttons share one path.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F1
                Me.SimpleButton1_Click(sender, e)
            Case Keys.F2
                Me.f2Button3_Click(sender, e)
            Case Keys.F3
                Me.f3Button4_Click(sender, e)
            Case Keys.F5
                Me.f5SimpleButton4_Click(sender, e)
            Case Keys.F7
                Me.f7Button2_Click(sender, e)

            Case Keys.F9
                Me.f9Button1_Click(sender, e)

        End Select
    End Sub

    Private Sub f5SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Try
            ' The endorsement text is stored first because sp_adder reads it back from major_me
            ' for every row it builds.
            Dim msg As String = Me.TextBox1.Text
            major_me.posht_nevisi_text_write(msg, soft_title)

            save_dialoge.ShowDialog()
        Catch ex As Exception
            major.msg(ex.Message)
        End Try

        Try
            ' Rebuilds the print rows from the info_print form's grid selection; on failure the
            ' progress indicator is hidden as well.
            sp_adder(info_print.Cyvoro3, info_print.Cyvoro3.info_print, info_print.DataGridView1, info_print.InfoBindingSource, info_print.Cyvoro2.info)

            PrintControl1.UpdatePageView()
        Catch ex As Exception
            major.show_hide_progress(2)
            major.msg(ex.Message)
        End Try

        Me.permission_sett()

    End Sub

    Private Sub f2Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            printer_setting.ShowDialog()

            major.show_hide_progress(1, "در حال بارگذاری تغییرات داده شده")
            ' After the printer dialog, both the preview and print layouts are re-applied for the
            ' selected cheque kind and cp is regenerated so the view shows the change.
            saver.save2dev_cheque_preview(major_me.selected_check_read(soft_title), cheque_setting.panel_main)
            saver.save2dev_cheque_print(major_me.selected_check_read(soft_title), cp_print, cheque_setting.panel_main)
            cp.CreateDocument()
            PrintControl1.UpdatePageView()

        Catch ex As Exception
            major.msg(ex.Message)
        End Try
        ' Sits outside the Try so the progress indicator closes even when reloading fails.
        major.show_hide_progress(2, "در حال بارگذاری تغییرات داده شده")


        Try
            major.memory_reducer()
        Catch ex As Exception

        End Try
        Me.permission_sett()
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Left-clicking brings each open form to the front in OpenForms order, so the last one
            ' in the collection ends on top.
            For Each form_me As Form In My.Application.OpenForms
                form_me.BringToFront()
            Next
        End If
    End Sub


    Dim cb As New CheckBox
    Private Sub cb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles desc_label.CheckedChanged, havleh.CheckedChanged, poshtnevisi.CheckedChanged, perferaj.CheckedChanged, mablaq_toman.CheckedChanged, date_adad.CheckedChanged, date_horoof.CheckedChanged, mablaq_horoof.CheckedChanged, darvagh.CheckedChanged, mablaq_adad.CheckedChanged, account_num_lbl.CheckedChanged, user_pic.CheckedChanged
        ' Outside loading, the checkbox states in Panel2 are saved for the selected cheque kind,
        ' re-applied, and both documents are regenerated.
        If Not can_save Then
            Exit Sub
        End If

        If Not TypeOf (sender) Is CheckBox Then
            Exit Sub
        End If

        cb = sender
        saver.visible_saver(Panel2, major_me.selected_check_read(soft_title))
        saver.visible_refresh(Panel2, major_me.selected_check_read(soft_title))

        cp.CreateDocument()
        PrintControl1.UpdatePageView()
        cp_print.CreateDocument()

    End Sub

    ''' <summary>
    ''' Gate read by cb_CheckedChanged; True only once Form1_Load has finished.
    ''' </summary>
    Dim can_save As Boolean = False


    ''' <summary>
    ''' Makes the print rows (table info_print of ds) from the cheques chosen in grid (the current one of bs when none is
    ''' selected): the cheque's own columns, the amounts and the date in words, the endorsement text and the account
    ''' owner and number of the cheque's own bank; then lays out both reports for the chosen cheque kind and shows the
    ''' preview.
    ''' </summary>
    Public Sub sp_adder(ByVal ds As cyvoro3, ByVal dt As cyvoro3.info_printDataTable, ByVal grid As DataGridView, ByVal bs As BindingSource, ByVal info As cyvoro2.infoDataTable)
        Dim rows As New List(Of DataRow)
        ' Every selected grid row bound to a DataRowView is taken. With no selection, the
        ' BindingSource's current row is the single fallback. If neither exists, the table is left
        ' empty.
        For Each gr As DataGridViewRow In grid.SelectedRows
            If TypeOf gr.DataBoundItem Is DataRowView Then rows.Add(CType(gr.DataBoundItem, DataRowView).Row)
        Next
        If rows.Count = 0 AndAlso TypeOf bs.Current Is DataRowView Then rows.Add(CType(bs.Current, DataRowView).Row)
        dt.Clear()
        ' bank_info is refilled on each call so the account lookup below sees the current bank
        ' data.
        info_print.Bank_infoTableAdapter.Fill(info_print.Cyvoro2.bank_info)
        For Each r As DataRow In rows
            Dim p As cyvoro3.info_printRow = dt.Newinfo_printRow()
            For Each c As DataColumn In info.Columns
                ' Only columns present in both tables with non-null values are copied; the rest
                ' keep the new row's defaults.
                If dt.Columns.Contains(c.ColumnName) AndAlso Not IsDBNull(r(c)) Then p(c.ColumnName) = r(c)
            Next
            ' Val reads the leading number, so non-numeric text gives 0. For example, a price of
            ' 1250005 gives rial words for 1250005 and, through integer division by 10, toman
            ' words for 125000, dropping the remainder.
            Dim price As Double = Val(r("price").ToString)
            p.mablaq_rial_horoof = major.Adad(price) & " ریال تمام"
            p.mablaq_toman_horoof = major.Adad(price \ 10) & " تومان تمام"
            p.date_behoroof = major.date2text(r("check_date").ToString)
            p.perferaj_text = price.ToString
            p.havalehkard_text = "**********"
            p.qalam_text = major_me.posht_nevisi_text_read(soft_title)
            If p.qalam_text = "" Then p.qalam_text = "فاقد هر گونه خط خوردگی می باشد"
            ' A bank_code with no matching bank_info row leaves acc_owner_name unset; on a match,
            ' owner and account number are joined by two spaces.
            Dim bank As cyvoro2.bank_infoRow = info_print.Cyvoro2.bank_info.FindBynum(Val(r("bank_code").ToString))
            If bank IsNot Nothing Then p.acc_owner_name = bank("owner_name") & "  " & bank("account_number")
            p.printablee = True
            dt.Addinfo_printRow(p)
        Next
        ' The layout is applied after the rows exist. Both reports bind to the same dataset.
        ' PrintControl1 takes cp's printing system so the count label and the preview reflect the
        ' document just built.
        Dim check As String = major_me.selected_check_read(soft_title)
        saver.save2dev_cheque_preview(check, cheque_setting.panel_main)
        saver.save2dev_cheque_print(check, cp_print, cheque_setting.panel_main)
        saver.visible_refresh(Panel2, check)
        cp.DataSource = ds
        cp_print.DataSource = ds
        cp.CreateDocument()
        PrintControl1.PrintingSystem = cp.PrintingSystem
        chq_countLabel2.Text = cp.Pages.Count
    End Sub

End Class
