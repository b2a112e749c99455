''' <summary>
''' Records cash payments of installments against one loan and keeps the running balances for that
''' loan on screen. The loan's figures (number, amounts, fee type, first due date, interval, fund)
''' are read from labels on the vam_list_aqsat form, and its installment rows are loaded into
''' Cyvoro.aqsat on load. calc derives the total debt, paid sum and remaining balance. mande_calc
''' then writes a per-row running balance that depends on calc having filled total_bedehi first.
''' New, edit, delete, save and cancel share AqsatBindingSource and the m_3_4_1.Tag delete marker.
''' Save validates against the remaining balance before writing through AqsatTableAdapter, and the
''' printing handlers build vouchers and receipts from the edit fields.
''' </summary>
Public Class vam_aqsat_naqd

#Region "sub"
    Private Sub new_butt_Click(sender As Object, e As EventArgs) Handles m_3_4_3.Click
        ' The settled marker is the text calc writes when the balance is zero, so this check and
        ' the balance in total_mandeh_bedehi.Tag used below come from the previous calc run (load,
        ' save, cancel or edit), not from the one at the end of this method.
        If total_mandeh_bedehi.Text.Contains("تسو") Then
            MsgBox("کاربر گرامی:این وام تسویه شده است", MsgBoxStyle.OkOnly, "")
            Exit Sub
        End If
        Dim last_id As Integer
        ' max_num returns a nullable value, so GetValueOrDefault gives 0 for a loan table with no
        ' rows before it is handed to major.newbutt.
        last_id = AqsatTableAdapter.max_num().GetValueOrDefault()
        major.newbutt(AqsatBindingSource, Cyvoro.aqsat, TextBox2, last_id, 1001)
        major.butt_show_hide(m_3_4_3, True, m_3_4_2, True, m_3_4_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", DataGridView1, DataGridView1)
        Call major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        take_date_tb.Text = major.current_date_read(soft_title).ToString
        vam_code.Text = Val(vam_list_aqsat.NumLabel1.Text)
        girandeh_hesab_num.Text = Val(vam_list_aqsat.Girandeh_account_numLabel1.Text)
        girandeh_name.Text = vam_list_aqsat.NameLabel1.Text
        Try
            major.sandoq_info(sandoq_name, sandoq_code, current_sandoq)
        Catch ex As Exception

        End Try
        ' The new serial is one more than the number of stored rows for this loan: with 3 rows
        ' stored, serial_textbox gets 4.
        Dim count_serial As Integer = AqsatTableAdapter.count_serial(CInt(Val(vam_list_aqsat.NumLabel1.Text))).GetValueOrDefault()
        Dim last_serial As Integer = count_serial

        ' For the first installment, the due date and amount come straight from the loan's
        ' first-installment fields. Otherwise new_sarresid computes the next due date and the
        ' amount is chosen below.
        If count_serial = 0 Then
            sarresid_tb.Text = vam_list_aqsat.First_saresidLabel.Text
            C1TextBox1.Value = Val(vam_list_aqsat.First_qest_mablaqLabel.Text)
        Else
            sarresid_tb.Text = new_sarresid(count_serial)
            ' The amount defaults to the remaining balance only when that balance is positive and
            ' below the regular installment. For example, with 300 left and an installment of 500
            ' it proposes 300, and with 0 or 800 left it proposes 500.
            If (major.dt_compute_to_double(total_mandeh_bedehi.Tag) > 0) And (major.dt_compute_to_double(total_mandeh_bedehi.Tag) < Val(vam_list_aqsat.Aqsat_mablaqLabel.Text)) Then
                C1TextBox1.Value = major.dt_compute_to_double(total_mandeh_bedehi.Tag)
            Else
                C1TextBox1.Value = Val(vam_list_aqsat.Aqsat_mablaqLabel.Text)
            End If

        End If

        serial_textbox.Text = (last_serial + 1).ToString()
        Call sanad_creator(sanad_numm_lbl, "new", "اقساط نقد", "")
        Try
            ' calc is wrapped so a failure only shows a message and the new row stays open for
            ' editing.
            calc()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Call ver_sub()
        sarresid_tb.Focus()
    End Sub
    ''' <summary>
    ''' Takes the highest aqsat_dar_count stored for this loan in the vamtotalrep table and passes
    ''' it, with the first due date and the interval in days, to next_qest_cal. Any error is shown
    ''' and an empty due date is returned.
    ''' </summary>
    Public Function new_sarresid(ByVal last_serial As Integer) As String
        Try
            Dim last_given_serial As Double
            last_given_serial = major.dt_compute_to_double(major.sql_agre_query(Cyvoro.vamtotalrep.TableName, "MAX([aqsat_dar_count])", "num=" & Val(vam_list_aqsat.NumLabel1.Text).ToString, My.Settings.mainConnectionString2, 0))
            new_sarresid = next_qest_cal(vam_list_aqsat.First_saresidLabel.Text, Val(vam_list_aqsat.Sarresid_inteval_daysLabel.Text), last_given_serial)
        Catch ex As Exception
            major.msg(ex.ToString)
            new_sarresid = ""
        End Try

    End Function
    ''' <summary>
    ''' Total debt is the loan amount when the fee type code is 1, and loan plus fee otherwise. The
    ''' remaining balance is that debt minus the paid sum queried for this loan. Example: loan
    ''' 10,000,000, fee 400,000, paid 3,000,000 gives 7,000,000 for type 1 and 7,400,000 for any
    ''' other type.
    ''' </summary>
    Public Function calc() As Integer
        ' These are Integer variables, so converting the Double results of Val rounds them, and
        ' values outside the Int32 range raise OverflowException, which each caller catches and
        ' displays.
        Dim mandeh, given_aqsat, vam_mablagh, karmozd As Integer
        vam_mablagh = Val(vam_list_aqsat.Vam_mablaqLabel.Text)
        vam_price.Text = major.format_number(vam_mablagh.ToString)
        karmozd = Val(vam_list_aqsat.Karmozd_amountLabel.Text)
        If Val(vam_list_aqsat.Karmozd_take_type_codeLabel.Text) = 1 Then
            karmozd_sum.Text = "0 - کسر شده از وام"
            total_bedehi.Text = major.format_number(Val(vam_mablagh).ToString)
        Else
            total_bedehi.Text = major.format_number(Val((karmozd + vam_mablagh)).ToString)
            karmozd_sum.Text = major.format_number(karmozd.ToString)

        End If

        ' The paid sum comes from a table adapter query for this loan number, so it reflects
        ' stored data; pending edits in Cyvoro.aqsat are not included.
        given_aqsat = CInt(AqsatTableAdapter.sum_aqsat_dade_shodeh(CInt(Val(vam_list_aqsat.NumLabel1.Text))).GetValueOrDefault())

        If Val(vam_list_aqsat.Karmozd_take_type_codeLabel.Text) = 1 Then
            mandeh = vam_mablagh - given_aqsat
        Else
            mandeh = vam_mablagh + karmozd - given_aqsat
        End If
        ' Only an exact zero shows the settled text, which new_butt_Click detects by substring.
        ' The Tag always holds the unformatted number ("0" when settled) so other code can read
        ' the balance without parsing the formatted text.
        If mandeh = 0 Then
            total_mandeh_bedehi.Text = "تسویه شده"
            total_mandeh_bedehi.Tag = "0"
        Else
            total_mandeh_bedehi.Text = major.format_number(mandeh.ToString)
            total_mandeh_bedehi.Tag = mandeh.ToString()
        End If
        If given_aqsat = 0 Then
            total_given_aqsat.Text = "0"
        Else
            total_given_aqsat.Text = major.format_number(given_aqsat.ToString)
        End If

        ' save_butt_Click uses this return value as the room left for a new payment.
        Return mandeh
    End Function

    ''' <summary>
    ''' Puts the current row into edit mode and refreshes the totals, so the amount check in
    ''' save_butt_Click sees current figures.
    ''' </summary>
    Private Sub edit_butt_Click(sender As Object, e As EventArgs) Handles m_3_4_2.Click
        major.butt_show_hide(m_3_4_3, True, m_3_4_2, True, m_3_4_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", DataGridView1, DataGridView1)
        major.editbutt(AqsatBindingSource, Cyvoro.aqsat)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        Try
            calc()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Call ver_sub()

    End Sub

    ''' <summary>
    ''' Clears the delete marker so a following save is not treated as a deletion. mande_calc(True)
    ''' then accepts its own column updates so they don't linger as pending changes.
    ''' </summary>
    Private Sub cancel_butt_Click(sender As Object, e As EventArgs) Handles cancel_butt.Click
        Call major.butt_show_hide(m_3_4_3, True, m_3_4_2, True, m_3_4_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", DataGridView1, DataGridView1)
        major.cancelbutt(AqsatBindingSource, Cyvoro.aqsat)
        m_3_4_1.Tag = ""
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        Try
            calc()
            mande_calc(True)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Call price_disabler()
    End Sub

    ''' <summary>
    ''' Works in two phases: validation, which exits early on any rule failure or error, then
    ''' writing, which runs only while AqsatBindingSource.AllowNew is True.
    ''' </summary>
    Private Sub save_butt_Click(sender As Object, e As EventArgs) Handles save_butt.Click
        Dim mablaq_mande As Integer
        Try
            mablaq_mande = calc()
            ' A delete (m_3_4_1.Tag = "del") skips the amount and date checks, since the row being
            ' removed needs neither.
            If m_3_4_1.Tag <> "del" Then

                Try
                    major.sandoq_info(sandoq_name, sandoq_code, current_sandoq)
                Catch ex As Exception

                End Try

                ' When a saved row is being edited, its stored amount is already part of the
                ' paid sum, so it is added back before comparing the new amount.
                Dim cur_row As DataRowView = TryCast(AqsatBindingSource.Current, DataRowView)
                If cur_row IsNot Nothing AndAlso cur_row.Row.HasVersion(DataRowVersion.Original) Then
                    mablaq_mande = mablaq_mande + major.dt_compute_to_double(cur_row.Row.Item("qest_amount", DataRowVersion.Original))
                End If
                ' If the entered amount is larger than what is left, the save stops. MsgBox with
                ' OkOnly returns Ok, so this path always exits. With 2,000 available, 700 passes
                ' and 2,500 is refused.
                If mablaq_mande - major.dt_compute_to_double(C1TextBox1.Value) < 0 Then
                    If MsgBox("کاربر گرامی:جمع اقساط دریافتی از مبلغ وام بیشتر است", MsgBoxStyle.OkOnly, "") = MsgBoxResult.Ok Then
                        Exit Sub
                    End If
                End If
                If Not major.date_mask_is_full(sarresid_tb.Text) Then
                    MsgBox("کاربر گرامی:تاریخ سررسید صحیح نیست", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
                If Not major.date_mask_is_full(take_date_tb.Text) Then
                    MsgBox("کاربر گرامی:تاریخ دریافت قسط صحیح نیست", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
            Exit Sub
        End Try
        major.show_hide_progress(1)
        Try
            ' AllowNew is set back to False near the end of this method, so pressing save again
            ' without entering new, edit or delete writes nothing.
            If AqsatBindingSource.AllowNew = True Then
                Call AqsatBindingSource.EndEdit()

                ' GetChanges returns Nothing when the table has no added, modified or deleted
                ' rows, which leads to the "nothing to save" warning and a RejectChanges.
                If Not Cyvoro.aqsat.GetChanges Is Nothing Then
                    If m_3_4_1.Tag = "del" Then
                        Dim i As Integer = 0

                        ' In delete mode, every row not marked Deleted has its edit cancelled and
                        ' changes rejected, so only the deletion reaches the database.
                        For Each row As DataRow In Cyvoro.aqsat.Rows
                            If row.RowState = DataRowState.Deleted Then
                                i = i + 1

                            Else
                                row.CancelEdit()
                                row.RejectChanges()
                            End If
                        Next
                    End If
                    ' The log is written before Update and AcceptChanges, while the row states
                    ' still show what changed.
                    major.log_writer(Cyvoro.aqsat, "num", "شماره سند", "", Me.Text)
                    Dim mes As String = AqsatTableAdapter.Update(Cyvoro.aqsat).ToString
                    ' AcceptChanges after Update turns the saved rows into unchanged rows, so they
                    ' are not counted as changes again.
                    Cyvoro.aqsat.AcceptChanges()

                    Call sanad_creator(sanad_numm_lbl, "save", "اقساط نقد", "")
                    save_dialoge.ShowDialog()
                Else
                    MessageBox.Show("تغییراتی در اطلاعات داده نشده است که بخواهم ذخیر کنم", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cyvoro.aqsat.RejectChanges()

                End If
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
            ' On a failed update all pending changes in the table are dropped, and the form still
            ' returns to its browse state below.
            Cyvoro.aqsat.RejectChanges()
        End Try
        Call major.butt_show_hide(m_3_4_3, True, m_3_4_2, True, m_3_4_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", DataGridView1, DataGridView1)

        AqsatBindingSource.AllowNew = False
        m_3_4_1.Tag = ""
        major.show_hide_progress(2)
        major.user_info(Operator_numLabel1, System_dateLabel1, System_timeLabel1, soft_title)
        Try
            ' The totals and running balances are rebuilt after the write so the grid and labels
            ' match the stored rows.
            calc()
            mande_calc(True)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Call price_disabler()
    End Sub
    ''' <summary>
    ''' Locks the amount box grey and read-only. Button4_Click is the only code here that unlocks
    ''' it, and this is re-applied after save, cancel, load and close.
    ''' </summary>
    Public Sub price_disabler()
        Try
            C1TextBox1.Enabled = True
            C1TextBox1.BackColor = Color.Gainsboro
            C1TextBox1.ReadOnly = True
        Catch ex As Exception

        End Try

    End Sub
    Private Sub aqsat_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Call price_disabler()
            ' A modelessly shown form is disposed on close; a modal one is left to its caller.
            If Modal Then e.Cancel = False Else Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' For each row, mandeh is the total debt minus the sum of qest_amount over rows whose num is
    ''' at most that row's num. With a total of 10,000 and rows num 5 (1,000) and num 7 (2,000),
    ''' mandeh becomes 9,000 and 7,000. Because total_bedehi is read from its formatted text, calc
    ''' must run first.
    ''' </summary>
    Public Sub mande_calc(ByVal accept_changes As Boolean)
        Dim aqsat_count As Double = DataGridView1.Rows.Count
        Dim i As Integer = 0
        Dim current_num, given_aqsat, mandeh As Double
        Dim mande_str As String

        Try

            For Each row As DataRow In Cyvoro.aqsat.Rows
                ' The first column's value is the cut-off for the num filter, so the running sum
                ' follows num order, not grid order.
                current_num = row.Item(0)
                mande_str = "num <= " & current_num & ""
                given_aqsat = major.dt_compute_to_double(Cyvoro.aqsat.Compute("Sum(qest_amount)", mande_str))
                mandeh = Val(total_bedehi.Text.Replace(",", "")) - given_aqsat
                Cyvoro.aqsat.Rows.Item(Cyvoro.aqsat.Rows.IndexOf(row)).Item("mandeh") = mandeh
                i = 100
            Next
            ' Without AcceptChanges the written mandeh values stay as modifications, and
            ' GetChanges in save_butt_Click would then see them.
            If accept_changes Then Cyvoro.aqsat.AcceptChanges()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub me_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Call major.butt_show_hide(m_3_4_3, True, m_3_4_2, True, m_3_4_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "save_cancel", DataGridView1, DataGridView1)
            ' Only the rows of the loan selected on vam_list_aqsat are loaded. calc must come
            ' before mande_calc because mande_calc reads total_bedehi.
            AqsatTableAdapter.FillBy_vam_number(Cyvoro.aqsat, CInt(Val(vam_list_aqsat.NumLabel1.Text)))
            calc()
            mande_calc(True)
            dirkard_ruzanehLabel22.Text = sandoq_dirkard_read(Val(vam_list_aqsat.NumLabel1.Text)).ToString & " ریال"
            ' A C1 input setting that makes the amount box report value changes on any change.
            C1TextBox1.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.FireOnAnyChange

        Catch ex As Exception
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try
        Try
            Call price_disabler()
            ' n0 shows the running balance with group separators and no decimals.
            DataGridView1.Columns("mandeh").DefaultCellStyle.Format = "n0"
        Catch ex As Exception

        End Try

        Try
            ' Warns when the loan was paid out from a different fund than the current default one,
            ' since received installments go to the current fund.
            If Val(vam_list_aqsat.Sandoq_numLabel2.Text) <> Val(major.sandoq_num_read(current_sandoq)) Then
                MsgBox("کاربر گرامی: این وام را از صندوق: " & vam_list_aqsat.Sandoq_nameLabel1.Text & " پرداخت نموده اید ولی در حال حاضر صندوق پیش فرض (فعلی) شما صندوق: " & major.sandoq_name_read("olampus") & "  می باشد" & vbNewLine & "در اینصورت اقساط دریافتی به صندوق فعلی واریز می شود نه صندوقی که از آن وام را پرداخت نموده اید" & vbNewLine & "لطفا در جریان باشید چون ممکن است موجودی صندوق ها را بهم بزنید", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "هشدار بسیار جدی")
            End If

        Catch ex As Exception

        End Try
        Call menu_status1(m_3_4_1, m_3_4_2, m_3_4_3)
        Call ver_sub()
    End Sub
#End Region

    ''' <summary>
    ''' Re-run after load, new, edit and delete so Button4 and the print drop-down follow the
    ''' version permission helpers.
    ''' </summary>
    Sub ver_sub()
        versioning_butt_permission(New Button() {Button4}, New PictureBox() {ver_PictureBox1})
        versioning_toolstrip_dropdownbutton(print_button)
    End Sub

    ''' <summary>
    ''' F2 to F6 call the new, edit, delete, save and cancel handlers only when the matching button
    ''' is enabled, so shortcuts obey the same mode rules as the mouse. F1, F8 and F10 do nothing,
    ''' and major.foco runs for every key.
    ''' </summary>
    Private Sub me_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Up
                If m_3_4_3.Enabled = True Then
                    DataGridView1.Select()
                    DataGridView1.Focus()
                End If
            Case Keys.F2
                If m_3_4_3.Enabled = True Then
                    new_butt_Click(sender, e)
                End If
            Case Keys.F3
                If m_3_4_2.Enabled = True Then
                    edit_butt_Click(sender, e)
                End If

            Case Keys.F4
                If m_3_4_1.Enabled = True Then
                    delete_butt_Click(sender, e)
                End If
            Case Keys.F5
                If save_butt.Enabled = True Then
                    save_butt_Click(sender, e)
                End If
            Case Keys.F6
                If cancel_butt.Enabled = True Then
                    cancel_butt_Click(sender, e)
                End If
            Case Keys.F7
                print_button.ShowDropDown()

            Case Keys.F8
            Case Keys.F9
                f9ToolStripButton1_Click(sender, e)
            Case Keys.F10
            Case Keys.Down
                If m_3_4_3.Enabled = True Then
                    DataGridView1.Select()
                    DataGridView1.Focus()
                End If
            Case Keys.F11
                Call Button1_Click(sender, e)
            Case Keys.F12
                Call Button2_Click(sender, e)
            Case Keys.F1
        End Select
        major.foco(e, GroupBox1, ActiveControl, Color.White, Color.FromArgb(255, 255, 192))
    End Sub

    ''' <summary>
    ''' The row is only marked here. The database delete happens when save_butt_Click finds
    ''' m_3_4_1.Tag = "del", and GroupBox1 is disabled so the fields can't be edited while the
    ''' delete is pending.
    ''' </summary>
    Private Sub delete_butt_Click(sender As Object, e As EventArgs) Handles m_3_4_1.Click
        If Cyvoro.aqsat.Rows.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای حذف وجود ندارد")
            Exit Sub
        End If
        If MsgBox("آیا مطمئن هستید میخواهید اطلاعات مورد نظر را حذف کنید؟", MsgBoxStyle.YesNo, "اخطار جدی") = MsgBoxResult.Yes Then
            ' Pending edits are cancelled first so a half-entered row is not saved together with
            ' the deletion.
            major.cancelbutt(AqsatBindingSource, Cyvoro.aqsat)
            major.butt_show_hide(m_3_4_3, True, m_3_4_2, True, m_3_4_1, True, save_butt, True, cancel_butt, True, GroupBox1, True, "new_edit", DataGridView1, DataGridView1)
            major.deletebutt(AqsatBindingSource, Cyvoro.aqsat, m_3_4_1)
            GroupBox1.Enabled = False
            Try
                calc()
            Catch ex As Exception
                major.msg(ex.ToString)
            End Try
        End If
        Call ver_sub()
    End Sub


    ''' <summary>
    ''' Reached only through F11. It refills the table by registration date for the current date
    ''' instead of by loan number.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Try
            AqsatTableAdapter.FillBy_register_date(Cyvoro.aqsat, major.current_date_read(soft_title))
        Catch
            MsgBox("بروز خطا. قادر به خواندن اطلاعات  نیستم")
        End Try
    End Sub
    ''' <summary>
    ''' Reached only through F12. It fills the table with no filter.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Try
            AqsatTableAdapter.Fill(Cyvoro.aqsat)
        Catch
            MsgBox("بروز خطا. قادر به خواندن اطلاعات نیستم")
        End Try
    End Sub


    ''' <summary>
    ''' The late fee is the day count times the daily rate read for this loan, and it is computed
    ''' only while AllowNew is True. For example, 3 days at 5,000 gives 15,000.
    ''' </summary>
    Private Sub dirkard_tedad_rooz_TextChanged(sender As Object, e As EventArgs) Handles dirkard_tedad_rooz.TextChanged
        If AqsatBindingSource.AllowNew Then
            mablaq_dirkard.Text = Val(dirkard_tedad_rooz.Text) * sandoq_dirkard_read(Val(vam_list_aqsat.NumLabel1.Text))
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            C1TextBox1.Enabled = True
            C1TextBox1.BackColor = Color.White
            C1TextBox1.ReadOnly = False
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The report settings are passed to print_select through its Tag as one '@'-separated string.
    ''' The fields are the table name, a filter, the connection string, the caption, a version
    ''' permission flag joined to 37, the date, time and user lines, and a sort. The grid data is
    ''' written to XML before the dialog opens.
    ''' </summary>
    Private Sub f7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles لیستاقساطپرداختیمشتریToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Dim sett As New olampus_ns.print_select
        Dim cap, Date_line, user_line, time_line, param As String
        Date_line = "تاریخ گزارش: " & major.current_date_read("olampus")
        time_line = "ساعت چاپ: " & Format(Now(), "HH:mm:ss")
        user_line = "نام کاربر: " & major.current_user_read("olampus")
        cap = "گزارش اقساط داده شده وام شماره  " & vam_code.Text
        param = Cyvoro.aqsat.TableName & "@num<1100@" & My.Settings.mainConnectionString & "@" & cap & "@p@" & major.version_permission_enabler(ver_line_reader(37)).ToString & "37@" & Date_line & "@" & time_line & "@" & user_line & "@True@ASC,num"
        sett.Tag = param
        major.grid_print_data_to_xml(Cyvoro, Cyvoro.aqsat.TableName)
        Call major.sett_writer2_all(26, "data\help\movie\data\tutorial\1020\p1p_7_6_grid_to_print.wmv", "olampus")
        sett.ShowDialog()
    End Sub
    ''' <summary>
    ''' With a late fee, two voucher lines are written from the fund account (101 plus the fund
    ''' code): one for the installment under 111 and one for the fee under 110. Without a fee only
    ''' the installment line is written. The first Boolean argument is True only on the last call of
    ''' each branch.
    ''' </summary>
    Sub sanad_print_naqd()
        If Val(mablaq_dirkard.Text) > 0 Then
            sanad_acc(Val(sanad_numm_lbl.Text), take_date_tb.Text, TextBox1.Text, "101" & sandoq_code.Text & " - صندوق " & sandoq_name.Text, "111" & TextBox2.Text & " - اقساط دریافتی ", "دریافت  نقدی اقساط از " & girandeh_name.Text, "واریز قسط وام ش " & vam_code.Text & "-بنام آقای : " & girandeh_name.Text, major.dt_compute_to_double(C1TextBox1.Value), major.dt_compute_to_double(C1TextBox1.Value), False, False)
            sanad_acc(Val(sanad_numm_lbl.Text), take_date_tb.Text, TextBox1.Text, "101" & sandoq_code.Text & " - صندوق " & sandoq_name.Text, "110" & TextBox2.Text & " - دیرکرد اقساط", "دریافت دیرکرد اقساط" & girandeh_name.Text, "واریز دیرکرد قسط وام ش " & vam_code.Text & "-بنام آقای : " & girandeh_name.Text, major.dt_compute_to_double(mablaq_dirkard.Text), major.dt_compute_to_double(mablaq_dirkard.Text), True, False)
        Else
            sanad_acc(Val(sanad_numm_lbl.Text), take_date_tb.Text, TextBox1.Text, "101" & sandoq_code.Text & " - صندوق " & sandoq_name.Text, "111" & TextBox2.Text & " - اقساط دریافتی ", "دریافت  نقدی اقساط از " & girandeh_name.Text, "واریز قسط وام ش " & vam_code.Text & "-بنام آقای : " & girandeh_name.Text, major.dt_compute_to_double(C1TextBox1.Value), major.dt_compute_to_double(C1TextBox1.Value), True, False)
        End If
    End Sub
    Private Sub چاپسندحسابداریToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles چاپسندحسابداریToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Call sanad_print_naqd()


    End Sub

    Private Sub چاپرسیدToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles چاپرسیدToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        ' The receipt amount is the installment plus the late fee, so it matches the total of the
        ' voucher lines built by sanad_print_naqd.
        Call resid_rep(Val(sanad_numm_lbl.Text), take_date_tb.Text, "دریافت نقدی قسط از مشتری", "دریافت نقدی از : " & girandeh_name.Text & "-قسط وام ش " & vam_code.Text & " _  - بابت : " & TextBox1.Text, major.dt_compute_to_double(C1TextBox1.Value) + Val(mablaq_dirkard.Text))

    End Sub

    ''' <summary>
    ''' After the dialog closes the daily rate is read again, so the label shows any change made
    ''' there.
    ''' </summary>
    Private Sub f9ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        vam_type_form.ShowDialog()
        vam_type_form.Dispose()
        dirkard_ruzanehLabel22.Text = sandoq_dirkard_read(Val(vam_list_aqsat.NumLabel1.Text)).ToString & " ریال"
    End Sub

    ''' <summary>
    ''' Runs for both date fields. A positive day difference becomes the late-day count and anything
    ''' else becomes 0, and setting dirkard_tedad_rooz in turn recomputes the fee through its
    ''' TextChanged handler.
    ''' </summary>
    Private Sub sarresid_tb_TextChanged(sender As Object, e As EventArgs) Handles sarresid_tb.TextChanged, take_date_tb.TextChanged
        Dim diff As Integer = 0
        Try
            diff = Val(major.date_diff(sarresid_tb.Text, take_date_tb.Text))
            dirkard_tedad_rooz.Text = IIf(diff > 0, diff, 0)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The progress display is shown while the help page is launched and hidden afterwards.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        major.show_hide_progress(1, "در حال آماده سازی مطالب")
        Process.Start(major.pathh("\data\help\reba.htm"))
        major.show_hide_progress(2, "در حال آماده سازی مطالب")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        major.button_context_menu(Button8, help_cmenu)

    End Sub

    ''' <summary>
    ''' Each help menu item from here on plays one fixed tutorial video through major.movie_player,
    ''' with the file path built by major.pathh.
    ''' </summary>
    Private Sub روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p1p_4_16_vam_aqsat_take.wmv"))
    End Sub

    Private Sub نکاتتکمیلیToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles نکاتتکمیلیToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p2p_4_17_vam_aqsat_status_tasvieh.wmv"))

    End Sub

    Private Sub روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p3p_4_18_vam_aqsat_print.wmv"))

    End Sub

    Private Sub روشپرداختچکخودمانبهمشتریToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles روشپرداختچکخودمانبهمشتریToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1007\p4p_4_19_vam_aqsat_grid_layout_save.wmv"))

    End Sub

    Private Sub روشتسویهوامهاToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles روشتسویهوامهاToolStripMenuItem.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1008\p1p_4_20_vam_tasvieh.wmv"))

    End Sub
End Class
