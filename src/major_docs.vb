Namespace public_objects

    ' Accounting documents (sanad), receipts, balances and the fund's sums over a date range, reached as
    ' public_objects.X. Dates are Persian 'yyyy/mm/dd' strings, compared as text.
    Public Module accounts

#Region "database"
        ' The first value of the first row of a query on the fund's database, with the values the code adds as ?
        ' parameters, as a number (0 when none or Null).
        Private Function acc_number(ByVal sql As String, ByVal ParamArray values() As Object) As Double
            Dim dt As DataTable = major.fill_table(sql, My.Settings.mainConnectionString, values)
            If dt.Rows.Count = 0 Then Return 0
            Return major.dt_compute_to_double(dt.Rows(0)(0))
        End Function

        ' expr over the rows of from_sql in a date range, and of one cash box unless all (more: a further condition).
        Private Function acc_sum(ByVal expr As String, ByVal from_sql As String, ByVal date_col As String, ByVal sandoq_col As String, _
                                 ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean, _
                                 Optional ByVal more As String = "") As Double
            Dim values As New List(Of Object) From {from_d, to_d}
            Dim w As String = "(" & date_col & " BETWEEN ? AND ?)"
            If Not all Then
                w &= " AND (" & sandoq_col & "=?)"
                values.Add(sandoq_num)
            End If
            If more <> "" Then w &= " AND (" & more & ")"
            Return acc_number("SELECT " & expr & " FROM " & from_sql & " WHERE " & w, values.ToArray())
        End Function
#End Region

#Region "documents and receipts"
        ' "new": the next document number (sanad_table) into num_lbl; "save": the document with that number is
        ' recorded (its title, date and user; a number already recorded keeps its row and takes the new title).
        Public Sub sanad_creator(ByVal num_lbl As Object, ByVal mode As String, ByVal title As String, ByVal extra As String)
            If mode = "new" Then
                major.bound_text_set(num_lbl, (major.dt_compute_to_double(major.max_num_calc("sanad_table", "", My.Settings.mainConnectionString, 0)) + 1).ToString)
            ElseIf mode = "save" Then
                Dim num As Integer = CInt(Val(num_lbl.Text))
                If num <= 0 Then Exit Sub
                If acc_number("SELECT COUNT(*) FROM sanad_table WHERE num=?", num) > 0 Then
                    major.run_sql("UPDATE sanad_table SET sanad_type=? WHERE num=?", My.Settings.mainConnectionString, title, num)
                Else
                    major.run_sql("INSERT INTO sanad_table (num, sanad_type, [desc], datee, user_name, system_date, system_time) VALUES (?, ?, ?, ?, ?, ?, ?)", My.Settings.mainConnectionString, _
                                num, title, extra, major.current_date_read(soft_title), major.current_user_read(soft_title), major.current_date_read(soft_title), Date.Now.ToString("HH:mm:ss"))
                End If
            End If
        End Sub

        ' The lines of the document being printed; sanad_acc adds to them until show is True.
        Private sanad_lines As DataTable

        ' One article of document sanad_num: debit account/detail/amount and credit account/detail/amount (swap
        ' exchanges the two sides). With show the document is shown and printed with every line added so far.
        Public Sub sanad_acc(ByVal sanad_num As Double, ByVal date_s As String, ByVal desc As String, ByVal acc_bed As String, ByVal acc_bes As String, _
                             ByVal taf_bed As String, ByVal taf_bes As String, ByVal mablaq_bed As Double, ByVal mablaq_bes As Double, _
                             ByVal show As Boolean, ByVal swap As Boolean)
            If sanad_lines Is Nothing Then
                sanad_lines = New DataTable("sanad_acc")
                sanad_lines.Columns.Add("radif", GetType(Integer)).Caption = "ردیف"
                sanad_lines.Columns.Add("hesab", GetType(String)).Caption = "حساب"
                sanad_lines.Columns.Add("sharh", GetType(String)).Caption = "شرح"
                sanad_lines.Columns.Add("bed", GetType(Double)).Caption = "بدهکار"
                sanad_lines.Columns.Add("bes", GetType(Double)).Caption = "بستانکار"
            End If
            If swap Then
                Dim a As String = acc_bed : acc_bed = acc_bes : acc_bes = a
                a = taf_bed : taf_bed = taf_bes : taf_bes = a
                Dim m As Double = mablaq_bed : mablaq_bed = mablaq_bes : mablaq_bes = m
            End If
            sanad_lines.Rows.Add(sanad_lines.Rows.Count + 1, acc_bed, taf_bed, mablaq_bed, 0)
            sanad_lines.Rows.Add(sanad_lines.Rows.Count + 1, acc_bes, taf_bes, 0, mablaq_bes)
            If Not show Then Exit Sub
            Dim lines As DataTable = sanad_lines
            sanad_lines = Nothing
            Dim bed As Double = 0, bes As Double = 0
            For Each r As DataRow In lines.Rows
                bed += CDbl(r("bed")) : bes += CDbl(r("bes"))
            Next
            Using p As New document_paper("سند حسابداری", New String() {"شماره سند: " & sanad_num.ToString, "تاریخ: " & date_s, "شرح: " & desc}, lines, _
                                          "جمع بدهکار: " & bed.ToString("#,0") & "    جمع بستانکار: " & bes.ToString("#,0"))
                p.ShowDialog()
            End Using
        End Sub

        ' The receipt of document num.
        Public Sub resid_rep(ByVal num As Double, ByVal date_s As String, ByVal title As String, ByVal desc As String, ByVal amount As Double)
            Using p As New document_paper("رسید - " & title, New String() {"شماره سند: " & num.ToString, "تاریخ: " & date_s, desc, _
                                          "مبلغ: " & amount.ToString("#,0") & " ریال"}, Nothing, "امضاء دریافت کننده / پرداخت کننده")
                p.ShowDialog()
            End Using
        End Sub
#End Region

#Region "balances"
        ' The least balance account acc must keep (min_balance saves it; none saved = 0).
        Public Function min_acc_balance(ByVal acc As Double) As Double
            Return Val(major.form_stt_reader("account_min_balance", "cu_num_" & acc.ToString, "0", "main_balance_min.mdf"))
        End Function

        ' An account's balance, as the member list (view customer_list) gives it: cash deposits, cheques received and
        ' loans paid into it, less cash withdrawals and the fund's cheques paid to the member.
        Friend Function acc_customer_balance(ByVal acc As Double) As Double
            Return acc_number("SELECT balance FROM customer_list WHERE num=?", acc)
        End Function

        ' True when account num has nothing left in it (it may be deleted or closed); else False with the reason in result.
        Public Function calc_customer_balance(ByVal num As Double, ByRef result As String) As Boolean
            Dim b As Double = acc_customer_balance(num)
            If b = 0 Then
                result = ""
                Return True
            End If
            result = "کاربر گرامی: مانده حساب شماره " & num.ToString & " برابر " & Math.Abs(b).ToString("#,0") & " ریال " & _
                     IIf(b > 0, "بستانکار", "بدهکار") & " است؛ ابتدا حساب را تسویه نمایید"
            Return False
        End Function

        ' The amount stored for record num before the edit (0 for a record not saved yet).
        Public Function orginal_mablaq(ByVal table As String, ByVal column As String, ByVal num As Double) As Double
            Return acc_number("SELECT [" & column & "] FROM [" & table & "] WHERE num=?", num)
        End Function

        ' Whether the cash-box check on saving is on for the form (forms_stt.mdf, [form] alm_barresi_mojoodi; on
        ' unless turned off).
        Public Function alm_barresi_mojoodi_enable(ByVal form_name As String) As Boolean
            Return major.form_stt_reader(form_name, "alm_barresi_mojoodi", "True", "forms_stt.mdf").Trim().ToLower() = "true"
        End Function

        ' The cash-box ledger: the views the cash-box report (gh_sandoq_rep) reads as they are, cash in as bestankar and
        ' cash out as bedehkar (main_views.sql).
        Private ReadOnly sandoq_views() As String = {"gh_cu_variz", "gh_cu_bardasht", "gh_cu_new_check", "gh_cu_vam_variz", "gh_hazineh", _
            "gh_daramad", "gh_vam", "gh_dirkard", "gh_aqsat", "gh_karmozd", "gh_karmozd_yekja", "gh_sa_bank_bardasht_naqdi", "gh_sa_bank_variz_naqdi"}

        ' What is in cash box sandoq_num now: its opening balance (held in bedehkar, which the report swaps to the in
        ' side) and everything in less everything out.
        Public Function mojodi_felli_save_button(ByVal sandoq_num As Double, ByVal form_name As String) As Double
            Dim m As Double = acc_number("SELECT SUM(bedehkar) - SUM(bestankar) FROM gh_sandoq_first_mojoodi WHERE sandoq_num=?", sandoq_num)
            For Each v As String In sandoq_views
                m += acc_number("SELECT SUM(bestankar) - SUM(bedehkar) FROM " & v & " WHERE sandoq_num=?", sandoq_num)
            Next
            Return m
        End Function
#End Region

#Region "loans and instalments"
        ' The due date of instalment serial+1: first_due moved serial intervals on. An interval of whole months (30,
        ' 60, ... days) moves by calendar months and keeps the day; any other moves by days.
        Public Function next_qest_cal(ByVal first_due As String, ByVal interval_days As Integer, ByVal serial As Integer) As String
            If interval_days > 0 AndAlso interval_days Mod 30 = 0 Then
                Return major.date_adder_persian(first_due, 0, (interval_days \ 30) * serial, 0)
            End If
            Return major.date_add(first_due, interval_days * serial)
        End Function

        ' The daily late fee of loan vam_num (dirkard_mablaq of its loan type).
        Public Function sandoq_dirkard_read(ByVal vam_num As Double) As Double
            Return acc_number("SELECT vam_type.dirkard_mablaq FROM vam INNER JOIN vam_type ON vam.vam_type_code = vam_type.num WHERE vam.num=?", vam_num)
        End Function

        ' Days that loan vam_num's first unpaid instalment is overdue today (0 when not due yet or the loan is paid);
        ' last_qest says which instalment was paid last and when the next falls due ("موعد"), or how late it is ("وقت").
        Public Function aqsat_takhir_days_calc(ByVal mode As Integer, ByVal vam_num As Double, ByRef last_qest As String) As Integer
            Return aqsat_takhir_days_at(vam_num, major.current_date_read(soft_title), last_qest)
        End Function

        Friend Function aqsat_takhir_days_at(ByVal vam_num As Double, ByVal today As String, ByRef last_qest As String) As Integer
            Dim v As DataTable = major.fill_table("SELECT first_saresid, sarresid_inteval_days, aqsat_tedad FROM vam WHERE num=?", My.Settings.mainConnectionString, vam_num)
            If v.Rows.Count = 0 Then
                last_qest = ""
                Return 0
            End If
            Dim paid As Integer = CInt(acc_number("SELECT COUNT(*) FROM aqsat WHERE vam_number=?", vam_num))
            Dim tedad As Integer = CInt(Val(v.Rows(0)("aqsat_tedad").ToString))
            Dim paid_text As String = IIf(paid = 0, "هیچ قسطی پرداخت نشده", "آخرین قسط پرداختی: قسط " & paid.ToString)
            If tedad > 0 AndAlso paid >= tedad Then
                last_qest = paid_text & " - همه اقساط پرداخت شده است"
                Return 0
            End If
            Dim due As String = next_qest_cal(v.Rows(0)("first_saresid").ToString, CInt(Val(v.Rows(0)("sarresid_inteval_days").ToString)), paid)
            Dim days As Integer = CInt(major.date_diff(due, today))
            If days > 0 Then
                last_qest = paid_text & " - " & days.ToString & " روز از وقت قسط " & (paid + 1).ToString & " (" & due & ") گذشته است"
                Return days
            End If
            last_qest = paid_text & " - موعد قسط " & (paid + 1).ToString & ": " & due
            Return 0
        End Function
#End Region

#Region "sums over a date range (one cash box, or all)"
        ' Commission taken at once when the loan is paid (karmozd_take_type_code 1).
        Public Function calc_karmozd_yekja(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(karmozd_amount)", "vam", "datee", "sandoq_num", from_d, to_d, sandoq_num, all, "karmozd_take_type_code=1")
        End Function

        ' Commission spread over the instalments: each instalment received carries its share of the loan's commission,
        ' in proportion to the whole debt (loan + commission).
        Public Function calc_karmozd_taqsim_aqsat(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(aqsat.qest_amount * vam.karmozd_amount / (vam.vam_mablaq + vam.karmozd_amount))", _
                           "aqsat INNER JOIN vam ON aqsat.vam_number = vam.num", "aqsat.daryaft_date", "aqsat.sandoq_num", from_d, to_d, sandoq_num, all, _
                           "vam.karmozd_take_type_code<>1 AND vam.vam_mablaq + vam.karmozd_amount > 0")
        End Function

        Public Function calc_dirkard(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(mablaq_dirkard)", "aqsat", "daryaft_date", "sandoq_num", from_d, to_d, sandoq_num, all)
        End Function

        ' Income and expenses as the fund's reports list them (views gh_daramad, income in bestankar, and gh_hazineh,
        ' expenses in bedehkar).
        Public Function calc_daramad(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(bestankar)", "gh_daramad", "datee", "sandoq_num", from_d, to_d, sandoq_num, all)
        End Function

        Public Function calc_hazineh(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(bedehkar)", "gh_hazineh", "datee", "sandoq_num", from_d, to_d, sandoq_num, all)
        End Function

        Public Function calc_vam(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(vam_mablaq)", "vam", "datee", "sandoq_num", from_d, to_d, sandoq_num, all)
        End Function

        Public Function calc_vam_count(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("COUNT(*)", "vam", "datee", "sandoq_num", from_d, to_d, sandoq_num, all)
        End Function

        ' Instalments received (calc_qest), counted over every cash box by the *_count members.
        Public Function calc_qest(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(qest_amount)", "aqsat", "daryaft_date", "sandoq_num", from_d, to_d, sandoq_num, all)
        End Function

        Public Function calc_qest_count(ByVal from_d As String, ByVal to_d As String) As Double
            Return acc_sum("COUNT(*)", "aqsat", "daryaft_date", "sandoq_num", from_d, to_d, 0, True)
        End Function

        Public Function calc_dirkard_count(ByVal from_d As String, ByVal to_d As String) As Double
            Return acc_sum("COUNT(*)", "aqsat", "daryaft_date", "sandoq_num", from_d, to_d, 0, True, "mablaq_dirkard>0")
        End Function

        Public Function calc_variz_naqd(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(daryaft_sum)", "givtake", "[date]", "sandoq_num", from_d, to_d, sandoq_num, all, "daryaft_sum>0")
        End Function

        Public Function calc_variz_naqd_count(ByVal from_d As String, ByVal to_d As String) As Double
            Return acc_sum("COUNT(*)", "givtake", "[date]", "sandoq_num", from_d, to_d, 0, True, "daryaft_sum>0")
        End Function

        Public Function calc_bardasht(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean) As Double
            Return acc_sum("SUM(pardakht_sum)", "givtake", "[date]", "sandoq_num", from_d, to_d, sandoq_num, all, "pardakht_sum>0")
        End Function

        Public Function calc_bardasht_count(ByVal from_d As String, ByVal to_d As String) As Double
            Return acc_sum("COUNT(*)", "givtake", "[date]", "sandoq_num", from_d, to_d, 0, True, "pardakht_sum>0")
        End Function

        ' Loans by state (vam_status, e.g. "تسویه شد" / "تسویه نشده").
        Public Function calc_vam_tasvieh_sum(ByVal from_d As String, ByVal to_d As String, ByVal status As String) As Double
            Return acc_number("SELECT SUM(vam_mablaq) FROM vam WHERE (datee BETWEEN ? AND ?) AND vam_status=?", from_d, to_d, status)
        End Function

        Public Function calc_vam_tasvieh_count(ByVal from_d As String, ByVal to_d As String, ByVal status As String) As Double
            Return acc_number("SELECT COUNT(*) FROM vam WHERE (datee BETWEEN ? AND ?) AND vam_status=?", from_d, to_d, status)
        End Function

        ' Loan requests, all or of one state (paid_status, e.g. "در انتظار" / "پرداخت شد").
        Public Function calc_vam_request_sum(ByVal from_d As String, ByVal to_d As String, ByVal all As Boolean, ByVal status As String) As Double
            If all Then Return acc_number("SELECT SUM(cash) FROM vam_request WHERE request_date BETWEEN ? AND ?", from_d, to_d)
            Return acc_number("SELECT SUM(cash) FROM vam_request WHERE (request_date BETWEEN ? AND ?) AND paid_status=?", from_d, to_d, status)
        End Function

        Public Function calc_vam_request_count(ByVal from_d As String, ByVal to_d As String, ByVal all As Boolean, ByVal status As String) As Double
            If all Then Return acc_number("SELECT COUNT(*) FROM vam_request WHERE request_date BETWEEN ? AND ?", from_d, to_d)
            Return acc_number("SELECT COUNT(*) FROM vam_request WHERE (request_date BETWEEN ? AND ?) AND paid_status=?", from_d, to_d, status)
        End Function

        ' Documents of a bank (bank_code) in the range: while there are any, the bank may not be deleted.
        Public Function calc_bank_bardasht_asnad_count(ByVal from_d As String, ByVal to_d As String, ByVal all As Boolean, ByVal bank_code As Integer, ByVal flag As Boolean) As Double
            Return acc_sum("COUNT(*)", "bank_bardasht_naqdi", "bardasht_date", "bank_code", from_d, to_d, bank_code, all)
        End Function

        Public Function calc_bank_variz_asnad_count(ByVal from_d As String, ByVal to_d As String, ByVal all As Boolean, ByVal bank_code As Integer, ByVal flag As Boolean) As Double
            Return acc_sum("COUNT(*)", "bank_variz_naqdi", "variz_date", "bank_code", from_d, to_d, bank_code, all)
        End Function

        Public Function calc_bank_out_cheque_asnad_count(ByVal from_d As String, ByVal to_d As String, ByVal all As Boolean, ByVal bank_code As Integer, ByVal flag As Boolean) As Double
            Return acc_sum("COUNT(*)", "out_cheque_khodeman", "sodoor_date", "bank_code", from_d, to_d, bank_code, all)
        End Function
#End Region

#Region "trial balance"
        ' The accounts of trial balance key (rep_table_list rows with filter_txt = key, in field_index order): each is
        ' query_action (SUM) of the column field_name of the view table_name, entered on the side field_type (bed or
        ' bes), titled table_desc.
        Private Function traz_accounts(ByVal key As String) As DataTable
            Return major.fill_table("SELECT table_name, query_action, field_name, field_type, table_desc FROM rep_table_list WHERE filter_txt=? ORDER BY field_index, num", My.Settings.mainConnectionString, key)
        End Function

        ' dt gets one row per account of key, amounts 0.
        Public Sub traz_init(ByVal dt As DataTable, ByVal key As String)
            dt.Clear()
            Dim i As Integer = 0
            For Each a As DataRow In traz_accounts(key).Rows
                i += 1
                Dim r As DataRow = dt.NewRow()
                r("num") = i
                If dt.Columns.Contains("radif") Then r("radif") = i
                r("share_hesab") = a("table_desc").ToString
                r("bed") = 0
                r("bes") = 0
                r("tashkhis") = "-"
                dt.Rows.Add(r)
            Next
            dt.AcceptChanges()
        End Sub

        ' The amount of each account of key over the range (one cash box, or all) on its side, and which side it is.
        Public Sub traz_calc(ByVal dt As DataTable, ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean, ByVal key As String)
            traz_fill(dt, from_d, to_d, sandoq_num, all, key, False)
        End Sub

        ' The accounts of the cash-box documents list with the number of documents of each (in bes) instead of amounts.
        Public Sub sandoq_asnad_count(ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean, ByVal dt As DataTable, ByVal flag As Boolean)
            traz_fill(dt, from_d, to_d, sandoq_num, all, "taraz_asnad_sandoq_sum", True)
        End Sub

        Private Sub traz_fill(ByVal dt As DataTable, ByVal from_d As String, ByVal to_d As String, ByVal sandoq_num As Integer, ByVal all As Boolean, ByVal key As String, ByVal count As Boolean)
            Dim accounts As DataTable = traz_accounts(key)
            If dt.Rows.Count <> accounts.Rows.Count Then traz_init(dt, key)
            For i As Integer = 0 To accounts.Rows.Count - 1
                Dim a As DataRow = accounts.Rows(i)
                Dim field As String = a("field_name").ToString
                Dim bed As Double = 0, bes As Double = 0
                If count Then
                    ' The list shows the count in bes ("تعداد").
                    bes = acc_sum("COUNT(*)", a("table_name").ToString, "datee", "sandoq_num", from_d, to_d, sandoq_num, all, field & ">0")
                Else
                    Dim amount As Double = acc_sum(a("query_action").ToString & "(" & field & ")", a("table_name").ToString, "datee", "sandoq_num", from_d, to_d, sandoq_num, all)
                    If a("field_type").ToString = "bed" Then bed = amount Else bes = amount
                End If
                dt.Rows(i)("bed") = bed
                dt.Rows(i)("bes") = bes
                dt.Rows(i)("tashkhis") = IIf(bed > bes, "بد", IIf(bes > bed, "بس", "-"))
            Next
            dt.AcceptChanges()
        End Sub
#End Region
    End Module
End Namespace

' The paper of an accounting document or a receipt: title, header lines, the lines (if any) and a footer, shown
' on screen with a print button.
Public Class document_paper
    Inherits Form

    Private ReadOnly paper_title As String
    Private ReadOnly header() As String
    Private ReadOnly lines As DataTable
    Private ReadOnly footer As String
    Public ReadOnly grid As DataGridView
    Public ReadOnly print_button As Button

    Public Sub New(ByVal title As String, ByVal header_lines() As String, ByVal line_table As DataTable, ByVal footer_text As String)
        paper_title = title : header = header_lines : lines = line_table : footer = footer_text
        Text = title
        RightToLeft = RightToLeft.Yes
        RightToLeftLayout = True
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(720, 480)
        Dim head As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 24 + 20 * header.Length, .Font = New Font(Font.FontFamily, 10), _
                                    .Text = title & vbNewLine & String.Join(vbNewLine, header)}
        Dim foot As New Label With {.Dock = DockStyle.Bottom, .Height = 28, .Text = footer}
        print_button = New Button With {.Text = "چاپ", .Dock = DockStyle.Bottom}
        AddHandler print_button.Click, AddressOf print_click
        If lines IsNot Nothing Then
            grid = New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = lines, _
                                          .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
            Controls.Add(grid)
            AddHandler grid.DataBindingComplete, Sub()
                                                     For Each c As DataGridViewColumn In grid.Columns
                                                         c.HeaderText = lines.Columns(c.DataPropertyName).Caption
                                                         If lines.Columns(c.DataPropertyName).DataType Is GetType(Double) Then c.DefaultCellStyle.Format = "#,0"
                                                     Next
                                                 End Sub
        End If
        Controls.Add(foot)
        Controls.Add(print_button)
        Controls.Add(head)
    End Sub

    ' The text of the paper, line by line, as it prints.
    Public Function paper_lines() As List(Of String)
        Dim all As New List(Of String)
        all.Add(paper_title)
        all.AddRange(header)
        If lines IsNot Nothing Then
            For Each r As DataRow In lines.Rows
                Dim cells As New List(Of String)
                For Each c As DataColumn In lines.Columns
                    cells.Add(If(c.DataType Is GetType(Double), CDbl(r(c)).ToString("#,0"), r(c).ToString))
                Next
                all.Add(String.Join("  |  ", cells.ToArray()))
            Next
        End If
        all.Add(footer)
        Return all
    End Function

    Private Sub print_click(ByVal sender As Object, ByVal e As EventArgs)
        Dim text_lines As List(Of String) = paper_lines()
        text_lines.RemoveAt(0)
        public_objects.major.print_lines(paper_title, text_lines)
    End Sub
End Class
