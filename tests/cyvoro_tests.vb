' The typed DataSets cyvoro, rep and cyvoro_verbal with their TableAdapters, on a main.mdf made fresh from
' ../src/data/base/main*.sql for each test.
Public Class cyvoro_tests

    ''' <summary>
    ''' Each test gets a new main.mdf. The old file next to the test assembly is deleted, and every
    ''' main*.sql under src/data/base, three folders up, is piped through sqlite3.
    ''' </summary>
    Public Sub New()
        Dim folder As String = IO.Path.GetDirectoryName(GetType(cyvoro_tests).Assembly.Location)
        Dim db As String = IO.Path.Combine(folder, "data", "base", "main.mdf")
        Dim sql As String = IO.Path.GetFullPath(IO.Path.Combine(folder, "..", "..", "..", "src", "data", "base"))
        IO.File.Delete(db)
        ' sh expands main*.sql in name order, so the scripts run in that order. The single quotes
        ' keep paths with spaces whole. -bail stops at the first failing statement and exits
        ' nonzero.
        Dim p As Process = Process.Start(New ProcessStartInfo("sh", "-c ""cat '" & sql & "'/main*.sql | sqlite3 -bail '" & db & "'""") With {.UseShellExecute = False})
        p.WaitForExit()
        ' A nonzero exit means a script failed and the schema is incomplete.
        Assert.Equal(0, p.ExitCode)
    End Sub

    <Fact>
    Public Sub info_rows_are_inserted_updated_and_read_back_by_key_and_filter()
        Dim ds As New cyvoro
        Dim ta As New cyvoroTableAdapters.infoTableAdapter
        ' max_num has no value while info is empty.
        Assert.False(ta.max_num().HasValue)
        ' The 3 here, and the 4 in the next row, are the group codes that FillBy_group_code
        ' filters on.
        ds.info.AddinfoRow(1001, "علی", "رضایی", "1392/01/05", "", "", "1360/03/12", "", "", "", "", "", "", "", "", "", "", "0912", "", "حساب باز", "", "", 3, "گروه", "", "", 0, 0, "", "", 0, 0, "")
        ds.info.AddinfoRow(1002, "مریم", "احمدی", "1392/01/06", "", "", "1361/04/01", "", "", "", "", "", "", "", "", "", "", "", "", "حساب باز", "", "", 4, "", "", "", 0, 0, "", "", 0, 0, "")
        ' Update returns the number of rows written, here two inserts.
        Assert.Equal(2, ta.Update(ds.info))
        ds.info.FindBynum(1001)("l_name") = "کریمی"
        ' Only the edited row is written back.
        Assert.Equal(1, ta.Update(ds.info))
        ' The generated Fill methods clear the table first by default. Only group 3's member 1001
        ' remains, now named "کریمی".
        ta.FillBy_group_code(ds.info, 3)
        Assert.Equal(1, ds.info.Rows.Count)
        Assert.Equal("کریمی", ds.info.Rows(0)("l_name"))
        Assert.Equal(1002, ta.max_num().GetValueOrDefault)
        Assert.Equal(1, ta.count_num(1002).Value)
        ' Insert writes straight to the database. 1003 joins group 3, so count_group_code(3)
        ' becomes 2.
        Assert.True(ta.Insert(1003, "رضا", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "بی حساب", "حساب باز", "", "", 3, "", "", "", 0, 0, "", "", 0, 0, "") > 0)
        Assert.Equal(2, ta.count_group_code(3).Value)
        ' The LIKE pattern matches 1001's b_date "1360/03/12".
        ta.FillBy_bdate(ds.info, "%/03/12%")
        Assert.Equal(1001, ds.info.Rows(0)("num"))
        ds.info.Rows(0).Delete()
        ta.Update(ds.info)
        ta.Fill(ds.info)
        ' After 1001 is deleted, 1002 and 1003 remain.
        Assert.Equal(2, ds.info.Rows.Count)
    End Sub

    <Fact>
    Public Sub givtake_serials_balances_and_date_ranges()
        Dim ds As New cyvoro
        Dim ta As New cyvoroTableAdapters.givtakeTableAdapter
        ' serial_max has no value while account 7 has no rows.
        Assert.False(ta.serial_max(7).HasValue)
        Dim r As DataRow = ds.givtake.NewRow
        r("num") = 1 : r("account_num") = 7 : r("date") = "1392/02/01" : r("serial") = 1 : r("daryaft_sum") = 5000.0 : r("pardakht_sum") = 0.0
        ds.givtake.Rows.Add(r)
        r = ds.givtake.NewRow
        r("num") = 2 : r("account_num") = 7 : r("date") = "1392/03/01" : r("serial") = 2 : r("daryaft_sum") = 0.0 : r("pardakht_sum") = 1500.0 : r("system_date") = "1392/03/01"
        ds.givtake.Rows.Add(r)
        ta.Update(ds.givtake)
        Assert.Equal(2L, ta.serial_max(7).Value)
        ' The dates are fixed-width "yyyy/mm/dd" strings, so only row 2, dated 1392/03/01, falls
        ' between 1392/02/15 and 1392/12/29.
        ta.FillBy_date(ds.givtake, New Integer?(7), "1392/02/15", "1392/12/29")
        Assert.Equal(1, ds.givtake.Rows.Count)
        Assert.Equal(1500.0, ds.givtake.Rows(0)("pardakht_sum"))
        ' Only row 2 has a system_date of 1392/03/01.
        ta.FillBy_reg_date_acc_num(ds.givtake, "1392/03/01", 7)
        Assert.Equal(2, ds.givtake.Rows(0)("num"))
        Dim ca As New cyvoroTableAdapters.customer_listTableAdapter
        ' There is no balance until account 7 has an info row. After that it is 5000 − 1500 =
        ' 3500.
        Assert.False(ca.mandeh_balance(7).HasValue)
        Dim info As New cyvoroTableAdapters.infoTableAdapter
        info.Insert(7, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "حساب باز", "", "", 1, "", "", "", 0, 0, "", "", 0, 0, "")
        Assert.Equal(3500L, ca.mandeh_balance(7).Value)
        ' DeleteQuery_convert_all empties givtake, leaving account 7 with no rows.
        ta.DeleteQuery_convert_all()
        ta.FillBy_account(ds.givtake, 7)
        Assert.Equal(0, ds.givtake.Rows.Count)
    End Sub

    <Fact>
    Public Sub categories_take_their_type_and_are_deleted_by_all_three_values()
        Dim ds As New cyvoro
        Dim ta As New cyvoroTableAdapters.hazineh_moeenTableAdapter
        ta.Insert(1, "اجاره", "g")
        ta.Insert(2, "ساختمان", "s")
        ta.Insert(3, "کارمزد", "d")
        ta.Fill(ds.hazineh_moeen, "g")
        Assert.Equal("اجاره", ds.hazineh_moeen.Rows(0)("vahed"))
        ta.FillBy_all(ds.hazineh_moeen, "g", "s")
        Assert.Equal(2, ds.hazineh_moeen.Rows.Count)
        ' Delete matches on all three values: type "g" removes nothing and "d" removes the row.
        Assert.Equal(0, ta.Delete(3, "کارمزد", "g"))
        Assert.Equal(1, ta.Delete(3, "کارمزد", "d"))
        Assert.Equal(2, ta.max_num().Value)
        Dim gr As New cyvoroTableAdapters.group_registerTableAdapter
        gr.InsertQuery(5, "کارمندان")
        gr.Fill(ds.group_register)
        Assert.Equal("کارمندان", ds.group_register.Rows(0)(1))
        Assert.Equal(1, gr.DeleteQuery(5))
        ' With 5 deleted, the highest group is 1001, which the base scripts supply.
        Assert.Equal(1001, gr.max_num().Value)
    End Sub

    <Fact>
    Public Sub loan_requests_change_state_and_guarantors_are_read_by_loan()
        Dim ds As New cyvoro
        Dim ta As New cyvoroTableAdapters.vam_requestTableAdapter
        ds.vam_request.Addvam_requestRow(1, 7, "علی", 100000, 0, 0, "پرداخت شد", "1392/04/01", "", "", "", "")
        ta.Update(ds.vam_request)
        ' The status is changed by num, and the pattern "در%" then finds the row by its new value.
        Assert.Equal(1, ta.UpdateQuery_paid_status("در انتظار", 1))
        ta.FillBy_paid_st_date(ds.vam_request, "1392/01/01", "1392/12/29", "در%")
        Assert.Equal(1, ds.vam_request.Rows.Count)
        Dim za As New cyvoroTableAdapters.vam_zamenTableAdapter
        Dim z As DataRow = ds.vam_zamen.NewRow
        z("num") = 1 : z("id_sanad") = 40 : z("n_zamen") = "حسن"
        ds.vam_zamen.Rows.Add(z)
        za.Update(ds.vam_zamen)
        za.FillBy_vamnum(ds.vam_zamen, New Integer?(40))
        Assert.Equal("حسن", ds.vam_zamen.Rows(0)("n_zamen"))
        ' Guarantors are filtered by id_sanad, so loan 41 has none.
        za.FillBy_vamnum(ds.vam_zamen, New Integer?(41))
        Assert.Equal(0, ds.vam_zamen.Rows.Count)
    End Sub

    <Fact>
    Public Sub report_tables_keep_the_rows_of_two_views_of_one_account()
        Dim ds As New cyvoro
        ds.givtake.AddgivtakeRow(1, 7, "علی", "1392/02/01", "واریز", "", 1, 5000, 0, 5000, "", 0, 1, "", "", "", "", "", "", "")
        ds.givtake.AddgivtakeRow(2, 7, "علی", "1392/02/01", "برداشت", "", 2, 0, 1500, 3500, "", 0, 1, "", "", "", "", "", "", "")
        Call New cyvoroTableAdapters.givtakeTableAdapter().Update(ds.givtake)
        Dim c As Odbc.OdbcConnection = public_objects.db_connection("Data Source=|DataDirectory|\data\base\main.mdf")
        For Each view As String In {"gh_cu_variz", "gh_cu_bardasht"}
            Dim dt As New DataTable
            ' Together the two views give two rows for account 7. Merge gathers both: the 1500
            ' withdrawal as bedehkar and the 5000 deposit as bestankar.
            Call New Odbc.OdbcDataAdapter("SELECT " & view & ".* FROM " & view & " WHERE (num=7)", c).Fill(dt)
            ds.gh_customer.Merge(dt)
        Next
        Assert.Equal(2, ds.gh_customer.Rows.Count)
        Assert.Equal(1500.0, ds.gh_customer.Compute("Sum(bedehkar)", ""))
        Assert.Equal(5000.0, ds.gh_customer.Compute("Sum(bestankar)", ""))
    End Sub

    <Fact>
    Public Sub cash_box_report_sources_filter_by_range_and_box()
        Dim ds As New cyvoro
        ds.aqsat.AddaqsatRow(1, 40, 1, "1392/02/01", "1392/02/03", 2000, 0, 2, 50, 7, "علی", "", 1, "صندوق", 0, "", "", "")
        ds.aqsat.AddaqsatRow(2, 40, 2, "1392/03/01", "1392/03/01", 2000, 0, 0, 0, 7, "علی", "", 2, "صندوق 2", 0, "", "", "")
        Dim aq As New cyvoroTableAdapters.aqsatTableAdapter
        aq.Update(ds.aqsat)
        Assert.Equal(2, aq.count_serial(40).Value)
        ' Both instalments of loan 40 are counted, and 2000 + 2000 = 4000.
        Assert.Equal(4000.0, aq.sum_aqsat_dade_shodeh(40).Value)
        Dim t As New rep.aqsat_repDataTable
        Dim ta As New repTableAdapters.aqsat_repTableAdapter
        ta.FillBy(t, "1392/01/01", "1392/12/29")
        Assert.Equal(2, t.Rows.Count)
        ' The last argument picks box 2, so only the second instalment's 2000 comes back.
        ta.Fill_by_date(t, "1392/01/01", "1392/12/29", 2)
        Assert.Equal(2000.0, t.Rows(0)(3))
        Dim d As New rep.dirkard_repDataTable
        Dim dta As New repTableAdapters.dirkard_repTableAdapter
        dta.Fill_by_date(d, 1, "1392/01/01", "1392/12/29")
        Assert.Equal(50.0, d.Rows(0)(3))
    End Sub

    <Fact>
    Public Sub herbal_table_is_read_through_its_adapter()
        Dim ds As New cyvoro_verbal
        Dim ta As New cyvoro_verbalTableAdapters.herbalTableAdapter
        Dim c As Odbc.OdbcConnection = ta.Connection
        ' The adapter's own connection is opened for the raw insert and closed again before Fill.
        c.Open()
        Dim cmd As New Odbc.OdbcCommand("INSERT INTO herbal (num, name_farsi) VALUES (1, 'بابونه')", c)
        cmd.ExecuteNonQuery()
        c.Close()
        ta.Fill(ds.herbal)
        Assert.Equal("بابونه", ds.herbal.Rows(0)("name_farsi"))
    End Sub
End Class
