' The shared helpers of public_objects.major: dates and numbers, settings, the print hand-off, the database helpers.
Public Class major_dates_settings_print_tests

    ''' <summary>
    ''' The tests that check rows in the database pass this connection string to major's sql_* query
    ''' helpers. ADO.NET fills in |DataDirectory| from the application's data directory.
    ''' </summary>
    Private Const main_db As String = "Data Source=|DataDirectory|\data\base\main.mdf"

    <Fact>
    Public Sub persian_dates_move_across_month_and_year_ends()
        ' 1402 ends on day 29 of month 12, so adding one day rolls over to 1403/01/01. 1403 has a
        ' day 30 in month 12, so 1403/12/29 + 1 stays in that month. The next line checks the same
        ' boundary going backwards.
        Assert.Equal("1403/01/01", major.date_add("1402/12/29", 1))
        Assert.Equal("1403/12/30", major.date_add("1403/12/29", 1))
        Assert.Equal("1402/12/29", major.date_add("1403/01/01", -1))
        ' The arguments 0, 1, 0 add one month. Month 7 has 30 days, so 06/31 lands on 07/30. On
        ' the next line, month 12 plus one carries into month 1 of 1404.
        Assert.Equal("1403/07/30", major.date_adder_persian("1403/06/31", 0, 1, 0))
        Assert.Equal("1404/01/15", major.date_adder_persian("1403/12/15", 0, 1, 0))
        ' The difference is signed. From 1402/12/28 the days run 29, then 1403/01/01, then 01/02,
        ' which is 3 days. Swapping the arguments gives -3.
        Assert.Equal(3, major.date_diff("1402/12/28", "1403/01/02"))
        Assert.Equal(-3, major.date_diff("1403/01/02", "1402/12/28"))
        ' The expected date comes from the .NET PersianCalendar, written as a zero-padded
        ' yyyy/MM/dd string.
        Dim pc As New Globalization.PersianCalendar()
        Assert.Equal(pc.GetYear(Now).ToString("0000") & "/" & pc.GetMonth(Now).ToString("00") & "/" & pc.GetDayOfMonth(Now).ToString("00"), major.current_date_read("olampus"))
    End Sub

    <Fact>
    Public Sub date_tester_takes_real_dates_and_names_the_wrong_one()
        ' 1403/12/30 passes. The bad list has day 30 of month 12 in 1402, day 31 of month 7, month
        ' 13, a blank inside the mask, and an empty string.
        Assert.True(major.date_tester("1403/12/30", "واریز"))
        ' shown gathers the joined control text of each Form handed to the first lambda. The count
        ' of 5 below expects one such form per rejected date.
        Dim shown As New List(Of String)
        For Each bad As String In New String() {"1402/12/30", "1403/07/31", "1403/13/01", "1403/1 /05", ""}
            ' ok starts True, so Assert.False passes only if date_tester ran and returned False.
            Dim ok As Boolean = True
            ui.answering(Of Form)(Sub(f) shown.Add(f.Controls.Cast(Of Control)().Select(Function(c) c.Text).Aggregate("", Function(a, b) a & b)),
                                  Sub() ok = major.date_tester(bad, "واریز"))
            Assert.False(ok)
        Next
        Assert.Equal(5, shown.Count)
        ' A space left in a mask slot counts as not full, even when the rest of the date is valid.
        Assert.False(major.date_mask_is_full("1403/1 /05"))
        Assert.True(major.date_mask_is_full("1403/01/05"))
    End Sub

    <Fact>
    Public Sub amounts_and_dates_in_words_and_numbers_with_separators()
        ' Amounts are spelled out with "و" between groups, and zero groups are skipped. 1001005
        ' becomes million, thousand and five, with no hundreds. 2000000010.0 shows that a Double
        ' above the Integer range is accepted, and zero has its own word.
        Assert.Equal("دو میلیون و سیصد هزار", major.Adad(2300000))
        Assert.Equal("یک میلیون و یک هزار و پنج", major.Adad(1001005))
        Assert.Equal("صد و پنج", major.Adad(105))
        Assert.Equal("دو میلیارد و ده", major.Adad(2000000010.0))
        Assert.Equal("صفر", major.Adad(0))
        ' date2text gives the day as an ordinal and the month by its name, then spells the year
        ' the same way Adad spells numbers.
        Assert.Equal("دوازدهم آذر یک هزار و سیصد و هشتاد و هفت", major.date2text("1387/09/12"))
        Assert.Equal("بیست و سوم اسفند یک هزار و چهارصد و دو", major.date2text("1402/12/23"))
        ' format_number takes either a string or a Double and puts a separator every three digits.
        Assert.Equal("1,234,567", major.format_number("1234567"))
        Assert.Equal("1,234,567", major.format_number(1234567.0))
        Assert.Equal("07", major.zero_adder(7))
        Assert.Equal("اسفند", major.month_num_to_persian_name(12))
    End Sub

    <Fact>
    Public Sub settings_slots_cash_box_and_grid_layout_come_back_as_saved()
        ' The test changes both files. The ini text is saved now and put back in Finally, and the
        ' layout file is deleted there.
        Dim files() As String = {major.pathh("\data\setting.ini"), major.pathh("\data\grid_layout\major1_test.stt")}
        Dim before As String = ui.file_text(files(0))
        Try
            ' Slot 3 holds "5" only under ch_v2010; the same slot for olampus reads back empty.
            ' The expected values also tie the one-argument sett_reader(2) to that stored value.
            major.sett_writer2_all(3, "5", "ch_v2010")
            major.sett_writer2_all(26, "data\help\movie\x.wmv", "olampus")
            Assert.Equal("5", major.sett_reader2_all(3, "ch_v2010"))
            Assert.Equal("5", major.sett_reader(2))
            Assert.Equal("", major.sett_reader2_all(3, "olampus"))
            ' The cash-box number is read back through a new Form, and Val turns the stored text
            ' into 7.
            major.sandoq_num_write(7, "soft_title")
            major.sandoq_name_write("صندوق مرکزی", soft_title)
            Assert.Equal(7, Val(major.sandoq_num_read(New Form())))
            Assert.Equal("صندوق مرکزی", major.sandoq_name_read("olampus"))

            ' Only num gets a Caption. The loaded grid is expected to use it as the header text.
            Dim dt As New DataTable("t")
            dt.Columns.Add("num", GetType(Integer)).Caption = "شماره"
            dt.Columns.Add("name", GetType(String))
            ' saved holds the layout to store: column name then num, num 77 wide, name hidden. g
            ' starts empty and must rebuild all of this from the .stt file and dt.
            Using f As New Form()
                Dim saved As New DataGridView()
                f.Controls.Add(saved)
                f.Show()
                saved.Columns.Add("name", "name")
                saved.Columns.Add("num", "num")
                saved.Columns("num").Width = 77
                saved.Columns("name").Visible = False
                major.grid_sett_saver(saved, "major1_test")
                Dim g As New DataGridView()
                f.Controls.Add(g)
                major.grid_sett_loader(g, "major1_test", dt, True, New BindingSource(dt, ""))
                Assert.Equal("شماره", g.Columns("num").HeaderText)
                ' Columns are compared by DisplayIndex and DataPropertyName. The loader must
                ' therefore bind them to dt's fields but keep the saved name-then-num order, not
                ' dt's num-then-name order.
                Assert.Equal({"name", "num"}, g.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.DataPropertyName).ToArray())
                Assert.Equal(77, g.Columns("num").Width)
                Assert.False(g.Columns("name").Visible)
            End Using
        Finally
            IO.File.Delete(files(1))
            ui.put_back(files(0), before)
        End Try
    End Sub

    <Fact>
    Public Sub the_start_shows_the_default_cash_box_and_makes_the_data_folders()
        Dim ini As String = major.pathh("\data\setting.ini")
        Dim before As String = ui.file_text(ini)
        Try
            ' start_values is expected to put the stored cash-box name into the main form's
            ' selected_sandoq and to create the data\print folder.
            major.sandoq_name_write("صندوق 2", soft_title)
            major.start_values()
            Assert.Equal("صندوق 2", zaltatra.My.MyProject.Forms.main.selected_sandoq.Text)
            Assert.True(IO.Directory.Exists(major.pathh("\data\print")))
        Finally
            ' Setting the default instance to Nothing lets a later access build a new main form.
            zaltatra.My.MyProject.Forms.main = Nothing
            ui.put_back(ini, before)
        End Try
    End Sub

    <Fact>
    Public Sub temp_store_hands_values_between_screens()
        ' The value is written as text and read back as 1005.0. A Nothing Long? reads back as
        ' something Val turns into 0.
        major.temp_integer_write("1005", soft_title)
        major.temp_integer2_write(CType(Nothing, Long?), soft_title)
        major.temp_string_write("علی-رضایی", soft_title)
        Assert.Equal(1005.0, major.temp_integer_read("olampus"))
        Assert.Equal(0.0, Val(major.temp_integer2_read(soft_title).ToString))
        Assert.Equal("علی-رضایی", major.temp_string_read(soft_title))
    End Sub

    <Fact>
    Public Sub print_hand_off_writes_the_table_with_its_schema()
        ' The XML is read back into a blank DataTable. The table name and the Double type can only
        ' come back if the schema was written with the rows.
        Dim ds As New DataSet()
        Dim dt As DataTable = ds.Tables.Add("major1_print")
        dt.Columns.Add("num", GetType(Integer))
        dt.Columns.Add("mablaq", GetType(Double))
        dt.Rows.Add(1, 2500.5)
        Dim path As String = major.pathh("\data\print\major1_print.xml")
        Try
            major.grid_print_data_to_xml(ds, dt.TableName)
            Dim back As New DataTable()
            back.ReadXml(path)
            Assert.Equal("major1_print", back.TableName)
            Assert.Equal(GetType(Double), back.Columns("mablaq").DataType)
            Assert.Equal(2500.5, back.Rows(0)("mablaq"))
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub a_report_opens_a_window_with_its_title_and_rows()
        ' The set also holds a second, empty table. The window must still show the two rows, and
        ' take its title from the file name without ".rpt".
        Dim ds As New DataSet()
        Dim dt As DataTable = ds.Tables.Add("total_sandoq_rep")
        dt.Columns.Add("sharh", GetType(String))
        dt.Rows.Add("واریز")
        dt.Rows.Add("برداشت")
        ds.Tables.Add("empty").Columns.Add("x")
        ' These start values can't pass the asserts unless the lambda has set them.
        Dim title As String = "", rows As Integer = -1
        ui.answering(Of Form)(Sub(f)
                                  title = f.Text
                                  rows = f.Controls.OfType(Of DataGridView)().Single().Rows.Count
                              End Sub, Sub() major.repload_simple("sandoq_karkard_rep.rpt", ds, 7))
        Assert.Equal("sandoq_karkard_rep", title)
        Assert.Equal(2, rows)
    End Sub

    <Fact>
    Public Sub report_rows_are_reordered_filtered_and_their_amount_columns_swapped()
        Dim dt As New DataTable("gh")
        dt.Columns.Add("datee", GetType(String))
        dt.Columns.Add("bedehkar", GetType(Double))
        dt.Columns.Add("bestankar", GetType(Double))
        dt.Rows.Add("1403/02/01", 10, 0)
        dt.Rows.Add("1403/01/01", 0, 20)
        dt.Rows.Add("1403/03/01", 5, 0)
        ' The table is sorted and filtered in place. Zero-padded yyyy/MM/dd strings sort in date
        ' order as plain text, and all three rows pass the filter.
        major.dt_datatable_merger(dt, "datee ASC", "bedehkar > 0 OR bestankar > 0")
        Assert.Equal({"1403/01/01", "1403/02/01", "1403/03/01"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("datee"))).ToArray())
        ' A new table comes back. Only 1403/02/01 and 1403/03/01 have bedehkar > 0.
        Assert.Equal(2, major.dt_dataview_to_datatable(dt, "datee DESC", "bedehkar > 0").Rows.Count)
        ' After the sort the first row is 1403/01/01 with bedehkar 0 and bestankar 20, so the swap
        ' gives 20 and 0.
        major.dt_column_changer(dt, "bedehkar", "bestankar")
        Assert.Equal(20.0, dt.Rows(0)("bedehkar"))
        Assert.Equal(0.0, dt.Rows(0)("bestankar"))
        ' DBNull becomes 0 and "1,200" loses its separator. After the swap bedehkar holds 20, 0
        ' and 0, so SUM is 20.
        Assert.Equal(0.0, major.dt_compute_to_double(DBNull.Value))
        Assert.Equal(1200.0, major.dt_compute_to_double("1,200"))
        Assert.Equal(20.0, major.dt_compute_to_double(dt.Compute("SUM(bedehkar)", "")))
    End Sub

    <Fact>
    Public Sub log_writer_records_each_change_and_the_queries_read_it_back()
        ' After AcceptChanges there are three edits: row 1001 deleted, 1002 changed to 1003, and
        ' 1004 added. Three change_log rows are expected.
        Dim dt As New DataTable("bank_info")
        dt.Columns.Add("num", GetType(Integer))
        dt.Rows.Add(1001)
        dt.Rows.Add(1002)
        dt.AcceptChanges()
        dt.Rows(0).Delete()
        dt.Rows(1)("num") = 1003
        dt.Rows.Add(1004)
        Try
            major.log_writer(dt, "num", "کد بانک", "", "بانک ها")
            Dim conn As String = main_db
            ' The last argument is what comes back when the aggregate finds nothing: MAX over no
            ' matching rows gives 0.
            Assert.Equal(3, CInt(major.sql_agre_query("change_log", "COUNT(num)", "[table_name]='bank_info'", conn, 0)))
            Assert.Equal(0, CInt(major.sql_agre_query("change_log", "MAX(num)", "[table_name]='none'", conn, 0)))
            ' The row comes back as a column-to-text dictionary. The deleted row is found under
            ' its old key 1001. When no row matches, "action" reads "0" (second query below).
            Dim d As Dictionary(Of String, String) = major.sql_dic_return_query("change_log", "change_log.*", "key_value='1001'", conn, 0)
            Assert.Equal("حذف", d("action"))
            Assert.Equal("بانک ها", d("form_title"))
            Assert.Equal(major.current_date_read("olampus"), d("log_date"))
            Assert.Equal("0", major.sql_dic_return_query("change_log", "change_log.*", "key_value='9'", conn, 0)("action"))
            Assert.Equal(3, major.sql_table_return_query("[change_log]", "[change_log].*", "[action] <> 'x'", conn).Rows.Count)
        Finally
            ' change_log is emptied so that the counts here don't carry over into later runs.
            ui.run_sql("DELETE FROM change_log")
        End Try
    End Sub

    <Fact>
    Public Sub deleter_empties_the_fund_tables_before_an_import()
        ' deleter empties tables, so the whole database file is copied aside and copied back in
        ' Finally.
        Dim db As String = major.pathh("\data\base\main.mdf")
        IO.File.Copy(db, db & ".keep", True)
        Try
            ui.run_sql("CREATE TABLE major1_scratch (num INTEGER)")
            ui.run_sql("INSERT INTO major1_scratch VALUES (1), (2)")
            major.deleter()
            ' COUNT over an emptied table is 0, so the -1 fallback should not be used here.
            Assert.Equal(0, CInt(major.sql_agre_query("major1_scratch", "COUNT(num)", "", main_db, -1)))
        Finally
            IO.File.Copy(db & ".keep", db, True)
            IO.File.Delete(db & ".keep")
        End Try
    End Sub

    <Fact>
    Public Sub data_filler_refills_the_table_with_prefix_or_contained_matches()
        ' With between unchecked, "reza" matches only by prefix, which is 'rezaei'. With it
        ' checked the match is by containment, which adds 'alirezaei'. Each call clears dt first,
        ' as the counts 1, 2 and 1 show.
        ui.run_sql("CREATE TABLE major1_scratch (num INTEGER, l_name VARCHAR(50))")
        Try
            ui.run_sql("INSERT INTO major1_scratch VALUES (1, 'rezaei'), (2, 'alirezaei'), (3, 'karimi')")
            Dim dt As New DataTable("major1_scratch")
            dt.Columns.Add("num", GetType(Integer))
            dt.Columns.Add("l_name", GetType(String))
            Dim field As New ComboBox() With {.Text = "l_name"}
            Dim between As New CheckBox()
            major.data_filler(dt, field, New TextBox() With {.Text = "reza"}, between, main_db)
            Assert.Equal(1, dt.Rows.Count)
            between.Checked = True
            major.data_filler(dt, field, New TextBox() With {.Text = "reza"}, between, main_db)
            Assert.Equal(2, dt.Rows.Count)
            field.Text = "num"
            major.data_filler(dt, field, New TextBox() With {.Text = "3"}, between, main_db)
            Assert.Equal("karimi", dt.Rows(0)("l_name"))
            Assert.Equal(1, dt.Rows.Count)
        Finally
            ' The scratch table is dropped even if an assert fails, so the CREATE TABLE at the
            ' start can run again.
            ui.run_sql("DROP TABLE major1_scratch")
        End Try
    End Sub
End Class
