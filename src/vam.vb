''' <summary>
''' The loan dialog of the loan desk (vam_desk): grants a loan for the request chosen on the desk
''' (action_type_lbl "new") or edits the desk's current loan ("edit"; Tag "lock_form" shows it read-only,
''' when instalments have been paid on it). The loan row holds its whole instalment schedule: aqsat_tedad
''' instalments from first_saresid, sarresid_inteval_days apart (next_qest_cal), the first of
''' first_qest_mablaq and the others of aqsat_mablaq (per_qest_mablaq of the loan and per_qest_karmozd of the
''' commission when the commission is spread over the instalments). The aqsat table receives the instalments
''' paid (vam_aqsat_naqd).
''' </summary>
Public Class vam

    ''' <summary>
    ''' The days of the intervals in sarresid_inteval_cb; whole months go by calendar months (next_qest_cal).
    ''' </summary>
    Private ReadOnly inteval_days() As Integer = {30, 60, 90, 180, 360}

    ''' <summary>
    ''' The instalments of the loan as the dialog computes them, shown in aqsat_grid.
    ''' </summary>
    Friend qest_list As New DataTable("qest_list")

    Private calculating As Boolean

    ''' <summary>
    ''' Set when the dialog has put the record's first values in its fields; from then on only computed fields are
    ''' shown again from the record.
    ''' </summary>
    Private loaded As Boolean

    ''' <summary>
    ''' A column of the loan being written; the bound fields show it.
    ''' </summary>
    Private Sub row_set(ByVal column As String, ByVal value As Object)
        Dim rv As DataRowView = TryCast(VamBindingSource.Current, DataRowView)
        If rv Is Nothing Then Exit Sub
        If Not rv(column).Equals(value) Then rv(column) = value
    End Sub

    ''' <summary>
    ''' The fields computed into the record show it again (Mono's bindings do not follow a record changed in code);
    ''' the fields the user types in are left as they are.
    ''' </summary>
    Private Sub computed_fields_show()
        For Each c As Control In New Control() {NumTextBox, request_number_tb, account_num_tb, customer_name_tb, datee_tb, vam_mablaq_tb, _
                                                karmozd_amount_tb, varizi_vam_mablaq_tb, first_qest_mablaq_tb, aqsat_mablaq_tb, per_qest_karmozd_tb, _
                                                per_qest_mablaq_tb, vam_status_tb, sandoq_name, sandoq_code, aqsat_tedad_tb, first_saresid_tb, desc, _
                                                sanad_numm_lbl, sanad_numm_variz_lbl}
            If c.Focused OrElse (loaded AndAlso TypeOf c Is TextBoxBase AndAlso Not DirectCast(c, TextBoxBase).ReadOnly AndAlso c IsNot NumTextBox) Then Continue For
            For Each b As Binding In c.DataBindings
                b.ReadValue()
            Next
        Next
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qest_list.Columns.Add("serial", GetType(Integer)).Caption = "شماره قسط"
        qest_list.Columns.Add("saresid_date", GetType(String)).Caption = "تاریخ سررسید"
        qest_list.Columns.Add("qest_amount", GetType(Double)).Caption = "مبلغ قسط"
        public_objects.major.grid_sett_loader(aqsat_grid, Me.Name & "_aqsat", qest_list, False, Nothing)
        Try
            aqsat_grid.Columns("qest_amount").DefaultCellStyle.Format = "n0"
        Catch ex As Exception
        End Try

        Try
            Vam_typeTableAdapter.Fill(Cyvoro.vam_type)
            vam_type_cb.DataSource = Cyvoro.vam_type
            vam_type_cb.DisplayMember = "vam_name"
            vam_type_cb.ValueMember = "num"

            If action_type_lbl.Text = "new" Then
                Cyvoro.vam.Clear()
                Dim max As Integer = public_objects.major.dt_compute_to_double(public_objects.major.max_num_calc(Cyvoro.vam.TableName, "", My.Settings.mainConnectionString, 0))
                public_objects.major.newbutt(VamBindingSource, Cyvoro.vam, NumTextBox, max, 1001)
                public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
                ' The request chosen on the desk.
                row_set("request_number", CInt(Val(vam_desk.requestNumLabel1.Text)))
                row_set("customer_account_num", CInt(Val(vam_desk.account_num_tb.Text)))
                row_set("customer_name", vam_desk.customer_lname_tb.Text)
                row_set("vam_mablaq", Val(vam_desk.request_cash_tb.Text.Replace(",", "")))
                row_set("datee", public_objects.major.current_date_read(soft_title))
                row_set("first_saresid", public_objects.major.date_adder_persian(public_objects.major.current_date_read(soft_title), 0, 1, 0))
                row_set("vam_status", "تسویه نشده")
                Try
                    public_objects.major.sandoq_info(sandoq_name, sandoq_code, current_sandoq)
                Catch ex As Exception
                End Try
                row_set("sandoq_name", sandoq_name.Text)
                row_set("sandoq_num", CInt(Val(sandoq_code.Text)))
                karmozd_take_type_cb.SelectedIndex = 0
                sarresid_inteval_cb.SelectedIndex = 0
                If vam_type_cb.Items.Count > 0 Then
                    vam_type_cb.SelectedIndex = -1
                    vam_type_cb.SelectedIndex = 0
                End If
            Else
                ' Mono's bindings put the fields' old contents into a record they move onto: the loan is read aside too,
                ' and put back as stored.
                Dim stored As New cyvoro.vamDataTable
                VamTableAdapter.FillBy_num(stored, CInt(Val(vam_desk.vam_numLabel.Text)))
                VamTableAdapter.FillBy_num(Cyvoro.vam, CInt(Val(vam_desk.vam_numLabel.Text)))
                If Cyvoro.vam.Rows.Count = 0 Then
                    MsgBox("کاربر گرامی: وام انتخاب شده پیدا نشد", MsgBoxStyle.Information, "")
                    Me.Close()
                    Exit Sub
                End If
                Cyvoro.vam.Rows(0).ItemArray = stored.Rows(0).ItemArray
                Cyvoro.vam.AcceptChanges()
                Dim r As DataRow = stored.Rows(0)
                Dim mablaq As Double = public_objects.major.dt_compute_to_double(r("vam_mablaq"))
                Dim karmozd As Double = public_objects.major.dt_compute_to_double(r("karmozd_amount"))
                Dim code As Integer = public_objects.major.dt_compute_to_double(r("karmozd_take_type_code"))
                Dim days As Integer = public_objects.major.dt_compute_to_double(r("sarresid_inteval_days"))
                public_objects.major.editbutt(VamBindingSource, Cyvoro.vam)
                calculating = True
                vam_type_cb.SelectedValue = CInt(public_objects.major.dt_compute_to_double(r("vam_type_code")))
                karmozd_take_type_cb.SelectedIndex = IIf(code = 1, 1, 0)
                sarresid_inteval_cb.SelectedIndex = Math.Max(0, Array.IndexOf(inteval_days, days))
                ' The loan's own commission percent, which may differ from its type's today.
                karmozd_percent_tb.Value = IIf(mablaq = 0, 0, Math.Round(karmozd * 100 / mablaq, 2))
                calculating = False
                public_objects.major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
                If Me.Tag = "lock_form" Then
                    Panel1.Enabled = False
                    save_button.Enabled = False
                End If
            End If
            calculating = True
            computed_fields_show()
            calculating = False
            loaded = True
            calc()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The commission and the instalments from the amount, the percent, the count and the way the commission
    ''' is taken. Spread over the instalments (code 0): the debt is loan + commission and each instalment
    ''' carries its share of both. Taken at once (code 1): it is kept from the amount paid into the account and
    ''' the debt is the loan. The first instalment takes what the whole-rial division leaves over.
    ''' </summary>
    Public Sub calc()
        If calculating Then Exit Sub
        If VamBindingSource.Current Is Nothing Then Exit Sub
        calculating = True
        Try
            Dim mablaq As Double = public_objects.major.dt_compute_to_double(vam_mablaq_tb.Value)
            Dim percent As Double = public_objects.major.dt_compute_to_double(karmozd_percent_tb.Value)
            Dim tedad As Integer = CInt(Val(aqsat_tedad_tb.Text))
            Dim code As Integer = IIf(karmozd_take_type_cb.SelectedIndex = 1, 1, 0)
            Dim karmozd As Double = Math.Round(mablaq * percent / 100)
            Dim per_qest_mablaq, per_qest_karmozd As Double
            If tedad > 0 Then
                per_qest_mablaq = Math.Floor(mablaq / tedad)
                If code = 0 Then per_qest_karmozd = Math.Floor(karmozd / tedad)
            End If
            Dim total As Double = mablaq + IIf(code = 0, karmozd, 0)
            Dim aqsat_mablaq As Double = per_qest_mablaq + per_qest_karmozd
            Dim first_qest As Double = IIf(tedad > 0, total - (tedad - 1) * aqsat_mablaq, 0)

            row_set("karmozd_amount", karmozd)
            row_set("karmozd_take_type_code", code)
            row_set("karmozd_take_type", karmozd_take_type_cb.Text)
            row_set("per_qest_mablaq", per_qest_mablaq)
            row_set("per_qest_karmozd", per_qest_karmozd)
            row_set("aqsat_mablaq", aqsat_mablaq)
            row_set("first_qest_mablaq", first_qest)
            row_set("varizi_vam_mablaq", mablaq - IIf(code = 1, karmozd, 0))
            If sarresid_inteval_cb.SelectedIndex >= 0 Then
                row_set("sarresid_inteval", sarresid_inteval_cb.Text)
                row_set("sarresid_inteval_days", inteval_days(sarresid_inteval_cb.SelectedIndex))
            End If

            computed_fields_show()

            qest_list.Rows.Clear()
            If tedad > 0 AndAlso tedad <= 600 AndAlso public_objects.major.date_mask_is_full(first_saresid_tb.Text) Then
                Dim days As Integer = inteval_days(Math.Max(0, sarresid_inteval_cb.SelectedIndex))
                For k As Integer = 1 To tedad
                    qest_list.Rows.Add(k, public_objects.next_qest_cal(first_saresid_tb.Text, days, k - 1), IIf(k = 1, first_qest, aqsat_mablaq))
                Next
            End If
        Catch ex As Exception
        End Try
        calculating = False
    End Sub

    Private Sub vam_type_cb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vam_type_cb.SelectedIndexChanged
        If calculating Then Exit Sub
        Dim t As DataRowView = TryCast(vam_type_cb.SelectedItem, DataRowView)
        If t Is Nothing Then Exit Sub
        row_set("vam_type_code", t("num"))
        row_set("vam_type", t("vam_name"))
        karmozd_percent_tb.Value = public_objects.major.dt_compute_to_double(t("karmozd_percent"))
        calc()
    End Sub

    Private Sub fields_changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles vam_mablaq_tb.ValueChanged, karmozd_percent_tb.ValueChanged, _
        aqsat_tedad_tb.TextChanged, first_saresid_tb.TextChanged, karmozd_take_type_cb.SelectedIndexChanged, sarresid_inteval_cb.SelectedIndexChanged
        calc()
    End Sub

    Private Sub save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_button.Click
        If Me.Tag = "lock_form" Then Exit Sub
        calc()
        If vam_type_cb.SelectedIndex = -1 Then MessageBox.Show("کاربر گرامی:نوع وام انتخاب نشده است") : Exit Sub
        If public_objects.major.dt_compute_to_double(vam_mablaq_tb.Value) <= 0 Then MessageBox.Show("کاربر گرامی:مبلغ وام وارد نشده است") : Exit Sub
        If Val(aqsat_tedad_tb.Text) <= 0 Then MessageBox.Show("کاربر گرامی:تعداد اقساط وارد نشده است") : Exit Sub
        If Not public_objects.major.date_mask_is_full(datee_tb.Text) Then MessageBox.Show("کاربر گرامی:تاریخ پرداخت وام صحیح نیست") : Exit Sub
        If Not public_objects.major.date_mask_is_full(first_saresid_tb.Text) Then MessageBox.Show("کاربر گرامی:تاریخ سررسید قسط اول صحیح نیست") : Exit Sub

        public_objects.major.show_hide_progress(1)
        Try
            ' The loan's two documents, as the other operations write them: the loan paid from the cash box,
            ' and its amount paid into the member's account. An edited loan keeps its numbers.
            If action_type_lbl.Text = "new" Then
                public_objects.sanad_creator(sanad_numm_lbl, "new", "پرداخت وام", "")
                public_objects.sanad_creator(sanad_numm_lbl, "save", "پرداخت وام", "")
                row_set("sanad_numm", CInt(Val(sanad_numm_lbl.Text)))
                public_objects.sanad_creator(sanad_numm_variz_lbl, "new", "واریز وام به حساب", "")
                public_objects.sanad_creator(sanad_numm_variz_lbl, "save", "واریز وام به حساب", "")
                row_set("sanad_numm_variz", CInt(Val(sanad_numm_variz_lbl.Text)))
            Else
                public_objects.sanad_creator(sanad_numm_lbl, "save", "پرداخت وام", "")
                public_objects.sanad_creator(sanad_numm_variz_lbl, "save", "واریز وام به حساب", "")
            End If

            VamBindingSource.EndEdit()
            If Cyvoro.vam.GetChanges IsNot Nothing Then
                public_objects.major.log_writer(Cyvoro.vam, "num", "شماره وام", "", Me.Text)
                VamTableAdapter.Update(Cyvoro.vam)
                Cyvoro.vam.AcceptChanges()
                ' The request is paid: the desk grants it no second loan.
                If action_type_lbl.Text = "new" Then
                    Vam_requestTableAdapter.UpdateQuery_paid_status("پرداخت شد", CInt(Val(request_number_tb.Text)))
                End If
                public_objects.major.show_hide_progress(2)
                save_dialoge.ShowDialog()
            End If
            Me.Close()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
            Cyvoro.vam.RejectChanges()
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub cancel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_button.Click
        Me.Close()
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                If save_button.Enabled Then save_button_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
        public_objects.major.foco(e, Panel1, Me.ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    ''' <summary>
    ''' The dialog is the default instance the desk opens; it goes with its Tag and mode when closed. Shown modally it
    ''' goes once ShowDialog has returned (the desk disposes it): a dialog disposed inside Mono's modal loop can leave it waiting.
    ''' </summary>
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            public_objects.major.cancelbutt(VamBindingSource, Cyvoro.vam)
            If Modal Then e.Cancel = False Else Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1006\p7p_4_7_vam_give_simple.wmv"))
    End Sub

End Class
