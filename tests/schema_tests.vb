' The database stand-in: the connection strings reach the right files, the saved queries (views) give what the reports
' merge, and the tables hold what the program's own code reads.
Public Class schema_tests

    ''' <summary>
    ''' The default settings instance, whose connection strings are the ones the program itself
    ''' uses.
    ''' </summary>
    Private Shared ReadOnly settings As zaltatra.My.MySettings = zaltatra.My.MySettings.Default

    Private Shared Function file_of(ByVal connection_string As String) As String
        Using cn As OdbcConnection = public_objects.db_connection(connection_string)
            cn.Open()
            Return CStr(New OdbcCommand("SELECT file FROM pragma_database_list WHERE name = 'main'", cn).ExecuteScalar())
        End Using
    End Function

    Private Shared Function base_file(ByVal name As String) As String
        ' The expected location is data\base under the program folder.
        Return IO.Path.Combine(public_objects.program_folder(), "data", "base", name)
    End Function

    Private Shared Function query(ByVal sql As String) As DataTable
        Dim t As New DataTable
        Using cn As OdbcConnection = public_objects.db_connection(settings.mainConnectionString)
            ' Fill opens the closed connection for the call and closes it again, so no Open is
            ' needed; every query here runs against the main database.
            Dim a As New OdbcDataAdapter(sql, cn)
            a.Fill(t)
        End Using
        Return t
    End Function

    <Fact>
    Public Sub the_settings_and_the_literal_jet_strings_open_the_database_files()
        ' Both main strings must land on the same file.
        Assert.Equal(base_file("main.mdf"), file_of(settings.mainConnectionString))
        Assert.Equal(base_file("main.mdf"), file_of(settings.mainConnectionString2))
        Assert.Equal(base_file("info_PR.mdf"), file_of(settings.info_PRConnectionString))
        ' as customer_group_register.vb:67 and the sms_list_adder calls write it
        Assert.Equal(base_file("main.mdf"), file_of("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\data\base\main.mdf;Persist Security Info=True;Jet OLEDB:Database Password=x1"))
        ' a full path, as the importers build it
        Assert.Equal(base_file("main.mdf"), file_of("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & public_objects.program_folder() & "\data\base\main.mdf;Jet OLEDB:Database Password=x2"))
    End Sub

    <Fact>
    Public Sub a_deposit_and_a_withdrawal_come_out_of_the_customer_views_and_the_balance()
        ' These tests share the database without a reset, so every row uses numbers from 99001 up,
        ' and the Finally block deletes them even when an assertion fails.
        Try
            ui.run_sql_with("INSERT INTO info (num, f_name, l_name, st_account) VALUES (?, ?, ?, ?)", 99001, "علی", "رضایی", "حساب باز")
            ui.run_sql_with("INSERT INTO givtake (num, account_num, date, amalkard, daryaft_sum, pardakht_sum, sandoq_num) VALUES (?, ?, ?, ?, ?, ?, ?)", 99001, 99001, "1402/01/05", "واریز", 1000.0, 0.0, 1)
            ui.run_sql_with("INSERT INTO givtake (num, account_num, date, amalkard, daryaft_sum, pardakht_sum, sandoq_num) VALUES (?, ?, ?, ?, ?, ?, ?)", 99002, 99001, "1402/02/05", "برداشت", 0.0, 300.0, 1)
            ' as customer_karkard_rep merges them into gh_customer
            Dim gh As New DataTable("gh_customer")
            ' A typed table like the report's; Merge matches columns by name, so the views must
            ' bring these same types.
            gh.Columns.Add("num", GetType(Integer))
            gh.Columns.Add("datee", GetType(String))
            gh.Columns.Add("bedehkar", GetType(Double))
            gh.Columns.Add("bestankar", GetType(Double))
            gh.Columns.Add("sandoq_num", GetType(Integer))
            ' In these views num is the member's account: the withdrawal is givtake row 99002, yet
            ' it is found with num=99001.
            Dim cond As String = " WHERE ([datee] BETWEEN '1402/01/01' AND '1402/12/29') AND (num=99001)"
            gh.Merge(query("SELECT gh_cu_variz.* FROM gh_cu_variz" & cond))
            gh.Merge(query("SELECT gh_cu_bardasht.* FROM gh_cu_bardasht" & cond))
            gh.Merge(query("SELECT gh_cu_new_check.* FROM gh_cu_new_check" & cond))
            ' One row comes from the deposits view and one from the withdrawals view; the cheque
            ' view adds none.
            Assert.Equal(2, gh.Rows.Count)
            Assert.Equal("1402/01/05", gh.Rows(0)("datee"))
            Assert.Equal(0.0, gh.Rows(0)("bedehkar"))
            Assert.Equal(1000.0, gh.Rows(0)("bestankar"))
            Assert.Equal(300.0, gh.Rows(1)("bedehkar"))
            Assert.Equal(0.0, gh.Rows(1)("bestankar"))
            Assert.Equal(1, gh.Rows(1)("sandoq_num"))
            ' customer_list's balance is deposits minus withdrawals: 1,000 − 300 = 700.
            Assert.Equal(700.0, query("SELECT balance FROM customer_list WHERE num = 99001").Rows(0)(0))
        Finally
            ui.run_sql("DELETE FROM givtake WHERE num IN (99001, 99002)")
            ui.run_sql("DELETE FROM info WHERE num = 99001")
        End Try
    End Sub

    <Fact>
    Public Sub a_loan_stays_owed_in_vamtotalrep_until_its_instalments_are_received()
        Try
            ' 12 instalments of 110 (aqsat_mablaq is one instalment, first_qest_mablaq the first): 1,320 due.
            ui.run_sql_with("INSERT INTO vam (num, customer_account_num, vam_mablaq, karmozd_amount, aqsat_tedad, aqsat_mablaq, first_qest_mablaq, per_qest_karmozd, karmozd_take_type_code) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", 99001, 99001, 1200.0, 120.0, 12, 110.0, 110.0, 10.0, 0)
            ' One instalment of 110 is received.
            ui.run_sql_with("INSERT INTO aqsat (num, vam_number, serial, qest_amount) VALUES (?, ?, ?, ?)", 99001, 99001, 1, 110.0)
            ' close_account refuses while SUM([aqsat_mandeh_sum]) of the member's loans is above 0
            Dim r As DataRow = query("SELECT vamtotalrep.* FROM vamtotalrep WHERE [customer_account_num]=99001").Rows(0)
            Assert.Equal(1, r("aqsat_dar_count"))
            Assert.Equal(110.0, r("SumOfqest_amount"))
            ' 1,320 due − 110 received = 1,210 left. The commission received is one instalment's
            ' 10, leaving 120 − 10 = 110.
            Assert.Equal(1210.0, r("aqsat_mandeh_sum"))
            Assert.Equal(10.0, r("karmozd_dar_sum"))
            Assert.Equal(110.0, r("karmozd_mandeh"))
            Assert.Equal("بدهکار", r("vam_st"))
            ' Once the instalments received reach the full 1,320, nothing remains and the status
            ' turns to its other value.
            ui.run_sql("UPDATE aqsat SET qest_amount = 1320.0 WHERE num = 99001")
            Assert.Equal("تسویه", query("SELECT vam_st FROM vamtotalrep WHERE num = 99001").Rows(0)(0))
        Finally
            ui.run_sql("DELETE FROM aqsat WHERE num = 99001")
            ui.run_sql("DELETE FROM vam WHERE num = 99001")
        End Try
    End Sub

    <Fact>
    Public Sub a_cheque_book_page_is_issued_once_a_cheque_of_its_bank_has_its_number()
        Using cn As OdbcConnection = public_objects.db_connection(settings.info_PRConnectionString)
            ' The connection is opened once and kept open for all the commands below, which run on
            ' it directly.
            cn.Open()
            Try
                ' Two pages of one book (code 99) of bank 7, numbered 5001 and 5002.
                Call New OdbcCommand("INSERT INTO dase_check_list (num, bank_code, daste_check_code, paper_num) VALUES (99001, 7, 99, 5001), (99002, 7, 99, 5002)", cn).ExecuteNonQuery()
                ' The cheque numbered 5001 is of bank 7; the one numbered 5002 is of bank 8, so it
                ' must not mark page 5002 as issued.
                Call New OdbcCommand("INSERT INTO info (num, bank_code, cheq_num, price) VALUES (99001, 7, '5001', 2500.0), (99002, 8, '5002', 10.0)", cn).ExecuteNonQuery()
                Dim t As New DataTable
                ' Ordered by paper_num, so row 0 is page 5001 and row 1 is page 5002.
                Call New OdbcDataAdapter("SELECT dase_check_list_num, statuss, price FROM check_st_list WHERE daste_check_code = 99 ORDER BY paper_num", cn).Fill(t)
                Assert.Equal("صادر شده", t.Rows(0)("statuss"))
                ' Page 5001 carries its cheque's price of 2,500.
                Assert.Equal(2500.0, t.Rows(0)("price"))
                Assert.Equal("صادر نشده", t.Rows(1)("statuss"))
            Finally
                Call New OdbcCommand("DELETE FROM dase_check_list WHERE num IN (99001, 99002)", cn).ExecuteNonQuery()
                Call New OdbcCommand("DELETE FROM info WHERE num IN (99001, 99002)", cn).ExecuteNonQuery()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub every_view_runs_and_keeps_its_column_types_when_empty()
        ' An empty result merged into a typed report table must not bring a String where the table has numbers.
        Dim known As New Dictionary(Of String, Type) From {
            {"num", GetType(Integer)}, {"datee", GetType(String)}, {"bedehkar", GetType(Double)}, {"bestankar", GetType(Double)},
            {"sandoq_num", GetType(Integer)}, {"sanad_numm_variz", GetType(Integer)}, {"tedad_rooz_dirkard_count", GetType(Integer)},
            {"CountOfnum", GetType(Integer)}, {"SumOfqest_amount", GetType(Double)}, {"balance", GetType(Double)},
            {"aqsat_mandeh_sum", GetType(Double)}, {"pure_qest_daryafti", GetType(Double)}, {"sum_vam_mablaq", GetType(Double)}}
        ' Both databases are checked, and each must hold at least one view.
        For Each cs As String In {settings.mainConnectionString, settings.info_PRConnectionString}
            Using cn As OdbcConnection = public_objects.db_connection(cs)
                Dim views As New DataTable
                Call New OdbcDataAdapter("SELECT name FROM sqlite_master WHERE type = 'view'", cn).Fill(views)
                Assert.NotEqual(0, views.Rows.Count)
                For Each v As DataRow In views.Rows
                    Dim name As String = CStr(v("name"))
                    Dim t As New DataTable
                    ' WHERE 1 = 0 returns no rows but the full column list, with the types the
                    ' driver reports for an empty result, which is the case the merge must
                    ' survive.
                    Call New OdbcDataAdapter("SELECT " & name & ".* FROM " & name & " WHERE 1 = 0", cn).Fill(t)
                    For Each c As DataColumn In t.Columns
                        ' Only columns named in known are checked. Is compares the exact Type, so
                        ' an Int64 where Integer is wanted fails, with a message naming the view
                        ' and column.
                        If known.ContainsKey(c.ColumnName) Then Assert.True(known(c.ColumnName) Is c.DataType, name & "." & c.ColumnName & " is " & c.DataType.Name)
                    Next
                Next
            End Using
        Next
    End Sub

    <Fact>
    Public Sub the_document_lines_sum_for_the_balance_check_of_a_document()
        Try
            ' Two lines of document 99001: 2,500 on the debit side of one account and 2,000 on the
            ' credit side of another.
            ui.run_sql_with("INSERT INTO sanad_dasti_goods (num, sanad_code, code_hesab, bed_perice, bes_perice) VALUES (?, ?, ?, ?, ?)", 99001, 99001, "1011", 2500.0, 0.0)
            ui.run_sql_with("INSERT INTO sanad_dasti_goods (num, sanad_code, code_hesab, bed_perice, bes_perice) VALUES (?, ?, ?, ?, ?)", 99002, 99001, "10099001", 0.0, 2000.0)
            ' The generated table adapter runs its own sum_bed and sum_bes queries for one
            ' document; here they differ by 500, the gap a balance check on this document would
            ' see.
            Dim d As New cyvoro1TableAdapters.sanad_dasti_goodsTableAdapter
            Assert.Equal(2500L, d.sum_bed(99001).Value)
            Assert.Equal(2000L, d.sum_bes(99001).Value)
        Finally
            ui.run_sql("DELETE FROM sanad_dasti_goods WHERE num IN (99001, 99002)")
        End Try
    End Sub
End Class
