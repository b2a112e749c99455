' The loan desk's jobs (grant a loan, receive instalments): they need vam_desk and vam_aqsat_naqd in the build.
Partial Public Class loans_tests

    ' The loan desk with the member's request chosen, as a user picks it from the list.
    Private Shared Function desk() As vam_desk
        Dim d As vam_desk = zaltatra.My.MyProject.Forms.vam_desk
        d.Show()
        d.ComboBox1.SelectedIndex = d.ComboBox2.FindStringExact("num")
        d.TextBox1.Text = "1001"
        d.Button5.PerformClick()
        Return d
    End Function

    ' Grants the desk's request a loan of count instalments through the dialog the desk opens.
    Private Shared Function grant(ByVal d As vam_desk, ByVal count As Integer) As DataTable
        Dim schedule As DataTable = Nothing
        ui.answering(Of save_dialoge)(Sub(s) s.Close(),
            Sub() ui.answering(Of vam)(Sub(v)
                                           If schedule IsNot Nothing Then Exit Sub
                                           v.aqsat_tedad_tb.Text = count.ToString
                                           schedule = v.qest_list.Copy()
                                           v.save_button.PerformClick()
                                       End Sub, Sub() d.m_3_3_3.PerformClick()))
        Return schedule
    End Function

    <Fact>
    Public Sub a_loan_granted_on_a_request_gives_the_instalments_of_its_type_marks_the_request_paid_and_shows_on_the_desk()
        Dim before As String = fund()
        Try
            Dim d As vam_desk = desk()
            Dim schedule As DataTable = grant(d, 12)
            ' 4% of 10,000,000 spread over 12 instalments: 833,333 + 33,333 each, the first takes the rest.
            Dim v As DataRow = row("SELECT * FROM vam")
            Assert.Equal(400000.0, v("karmozd_amount"))
            Assert.Equal(866666.0, v("aqsat_mablaq"))
            Assert.Equal(866674.0, v("first_qest_mablaq"))
            Assert.Equal(12, v("aqsat_tedad"))
            Assert.Equal(1001, v("request_number"))
            Assert.Equal(1, v("sandoq_num"))
            Assert.Equal(12, schedule.Rows.Count)
            Assert.Equal(10400000.0, CDbl(schedule.Compute("SUM(qest_amount)", "")))
            Assert.Equal(public_objects.next_qest_cal(v("first_saresid"), 30, 11), schedule.Rows(11)("saresid_date"))
            Assert.Equal(2, CInt(row("SELECT COUNT(*) FROM sanad_table")(0)))
            Assert.Equal("پرداخت شد", row("SELECT paid_status FROM vam_request")(0))
            Assert.Equal(1, d.Cyvoro.vamtotalrep.Rows.Count)
            Assert.Equal("پرداخت شد", d.request_st_tb.Text)
            d.Close()
        Finally
            restore(before)
        End Try
    End Sub

    <Fact>
    Public Sub a_guarantor_picked_from_the_members_is_kept_with_the_desks_loan()
        Dim before As String = fund()
        Try
            db("INSERT INTO info (num, f_name, l_name, fa_name, st_account, mobile) VALUES (5002, 'رضا', 'کریمی', 'حسن', 'باز', '09120000002')")
            ' Guarantors belong to the editions above the lowest: the state a passed licence check leaves.
            public_objects.khjhhjfz = "100"
            Dim d As vam_desk = desk()
            grant(d, 12)
            Dim done As Boolean = False
            ui.answering(Of save_dialoge)(Sub(s) s.Close(),
                Sub() ui.answering(Of vam_zamen)(Sub(z)
                                                     If done Then Exit Sub
                                                     done = True
                                                     z.new_butt.PerformClick()
                                                     ui.answering(Of customer_select_zamen)(Sub(c)
                                                                                                c.Button2.PerformClick()
                                                                                                c.CustomerlistBindingSource.Position = c.CustomerlistBindingSource.Find("num", 5002)
                                                                                                c.Button1.PerformClick()
                                                                                            End Sub, Sub() z.Button1.PerformClick())
                                                     z.save_butt.PerformClick()
                                                 End Sub, Sub() d.m_3_3_4.PerformClick()))
            Dim g As DataRow = row("SELECT * FROM vam_zamen")
            Assert.Equal(CInt(row("SELECT num FROM vam")(0)), g("id_sanad"))
            Assert.Equal(5002, g("acc_num"))
            Assert.Equal("رضا", g("n_zamen"))
            Assert.Equal("کریمی", g("f_zamen"))
            Assert.Equal("09120000002", g("tel_m"))
            d.Close()
        Finally
            public_objects.khjhhjfz = ""
            restore(before)
        End Try
    End Sub

    ' Runs job, closing each report window (the report renderers' stand-in) it shows; gives how many there were.
    Private Shared Function reports_shown(ByVal job As Action) As Integer
        Dim count As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "report_window" AndAlso f.Visible AndAlso f.Modal Then
                                           count += 1
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return count
    End Function

    <Fact>
    Public Sub the_instalment_booklet_of_a_granted_loan_has_a_slip_for_each_instalment_on_its_due_date()
        Dim before As String = fund()
        Try
            ' The prints belong to the editions above the lowest: the state a passed licence check leaves.
            public_objects.khjhhjfz = "100"
            Dim d As vam_desk = desk()
            grant(d, 12)
            Dim slips As DataTable = Nothing
            Dim shown As Integer = 0
            ui.answering(Of vam_paper_print)(Sub(p)
                                                 If slips IsNot Nothing Then Exit Sub
                                                 p.TabControl1.SelectedTab = p.TabPage3
                                                 shown = reports_shown(Sub() p.Button2.PerformClick())
                                                 slips = p.Cyvoro.vam.Copy()
                                             End Sub, Sub() d.ToolStripMenuItem2.PerformClick())
            Assert.Equal(1, shown)
            Dim first As String = row("SELECT first_saresid FROM vam")(0)
            Assert.Equal(12, slips.Rows.Count)
            Assert.Equal(866674.0, slips.Rows(0)("aqsat_mablaq"))
            Assert.Equal(866666.0, slips.Rows(11)("aqsat_mablaq"))
            Assert.Equal(public_objects.next_qest_cal(first, 30, 11), slips.Rows(11)("first_saresid"))
            ' The loan's own prints: information, with guarantors, the commitment form, the delivery receipt.
            Assert.Equal(4, reports_shown(Sub()
                                              d.چاپاطلاعاتوامToolStripMenuItem.PerformClick()
                                              d.چاپاطلاعاتواموضامنینToolStripMenuItem.PerformClick()
                                              d.فرمتعهدپرداختاقساطToolStripMenuItem.PerformClick()
                                              d.برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem.PerformClick()
                                          End Sub))
            d.Close()
        Finally
            public_objects.khjhhjfz = ""
            restore(before)
        End Try
    End Sub

    ' Answers a message box with its OK button.
    Private Shared Sub ok(ByVal box As Form)
        For Each c As Control In box.Controls
            If TypeOf c Is Button AndAlso c.Text = "OK" Then DirectCast(c, Button).PerformClick() : Exit For
        Next
    End Sub

    <Fact>
    Public Sub a_granted_loan_is_edited_through_the_desk_and_its_deletion_puts_the_request_back_to_waiting()
        Dim before As String = fund()
        Try
            Dim d As vam_desk = desk()
            grant(d, 12)
            Dim done As Boolean = False
            ui.answering(Of save_dialoge)(Sub(s) s.Close(),
                Sub() ui.answering(Of vam)(Sub(v)
                                               If done Then Exit Sub
                                               done = True
                                               v.aqsat_tedad_tb.Text = "10"
                                               v.save_button.PerformClick()
                                           End Sub, Sub() d.m_3_3_2.PerformClick()))
            Dim l As DataRow = row("SELECT * FROM vam")
            Assert.Equal(10, l("aqsat_tedad"))
            Assert.Equal(1040000.0, l("aqsat_mablaq"))
            Assert.Equal(1040000.0, l("first_qest_mablaq"))
            Assert.Equal(2, CInt(row("SELECT COUNT(*) FROM sanad_table")(0)))

            ui.answering(Of Form)(AddressOf ok, Sub() d.m_3_3_1.PerformClick())
            Assert.Equal(0, CInt(row("SELECT COUNT(*) FROM vam")(0)))
            Assert.Equal("در انتظار", row("SELECT paid_status FROM vam_request")(0))
            Assert.Equal(0, d.Cyvoro.vamtotalrep.Rows.Count)
            d.Close()
        Finally
            restore(before)
        End Try
    End Sub
End Class
