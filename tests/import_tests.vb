' The data import tools, each opened from main's tools menu: old-version files made here with sqlite3 (an old
' version's tables and column names), imported, and the rows read back under the current column names. Every test
' begins and ends on data\base\main.mdf and info_PR.mdf made afresh from ../src/data/base/*.sql.
Public Class import_tests
    Implements IDisposable

    ''' <summary>
    ''' Root of the running program; the importers read and write data\base under it, and Dispose
    ''' removes the info_PR_old.mdf that the backup conversion can leave there.
    ''' </summary>
    Private ReadOnly folder As String = public_objects.program_folder()
    ''' <summary>
    ''' The "N" format gives 32 hex digits with no hyphens, so each test instance gets its own
    ''' temporary tree for old files and archives, and no run reuses another's leftovers.
    ''' </summary>
    Private ReadOnly old_folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "zaltatra_import_" & Guid.NewGuid().ToString("N"))

    ' An old fund file (versions 4 and 5): two members, a cash box, a loan request, an instalment, two deposits (the
    ' second of a kind that names neither deposit nor withdrawal) and a loan with its guarantor, under the old names
    ' (givtake variz/bardasht, vam girandeh_account_num/name/date/...).
    Private Const old_fund As String =
        "CREATE TABLE info (num INTEGER PRIMARY KEY, f_name VARCHAR(255), l_name VARCHAR(255), open_date VARCHAR(10), mobile VARCHAR(255), group_code INTEGER, group_name VARCHAR(255));" &
        "INSERT INTO info VALUES (101, 'علی', 'رضایی', '1388/01/10', '0912', 1, 'عمومی'), (102, 'مریم', 'احمدی', '1388/02/11', '0913', 1, 'عمومی');" &
        "CREATE TABLE sandoq (num INTEGER PRIMARY KEY, sandoq_name VARCHAR(255), first_cash DOUBLE, first_mojoodi_date VARCHAR(10), user_name VARCHAR(255), system_date VARCHAR(10));" &
        "INSERT INTO sandoq VALUES (1001, 'صندوق مرکزی', 500, '1388/01/01', 'admin', '1388/01/01');" &
        "CREATE TABLE vam_request (num INTEGER PRIMARY KEY, account_num INTEGER, name VARCHAR(255), cash DOUBLE, request_date VARCHAR(10), paid_status VARCHAR(255));" &
        "INSERT INTO vam_request VALUES (1, 101, 'علی رضایی', 1200000, '1388/03/01', 'در انتظار');" &
        "CREATE TABLE hazineh (num INTEGER PRIMARY KEY, datee VARCHAR(10), mablaq DOUBLE, descc VARCHAR(255));" &
        "INSERT INTO hazineh VALUES (1, '1388/06/01', 30000, 'کرایه');" &
        "CREATE TABLE income (num INTEGER PRIMARY KEY, datee VARCHAR(10), mablaq DOUBLE, descc VARCHAR(255));" &
        "INSERT INTO income VALUES (1, '1388/06/02', 40000, 'هدیه');" &
        "CREATE TABLE aqsat (num INTEGER PRIMARY KEY, vam_number INTEGER, serial INTEGER, saresid_date VARCHAR(10), daryaft_date VARCHAR(10), qest_amount DOUBLE, girandeh_account_num INTEGER, name VARCHAR(255), user_name VARCHAR(255), system_date VARCHAR(10), system_time VARCHAR(8));" &
        "INSERT INTO aqsat VALUES (1, 1, 1, '1388-05-01', '1388-05-03', 110000, 101, 'علی رضایی', 'admin', '1388/05/03', '10:20:30');" &
        "CREATE TABLE givtake (num INTEGER PRIMARY KEY, account_num INTEGER, info VARCHAR(255), [date] VARCHAR(10), amalkard VARCHAR(255), serial INTEGER, variz DOUBLE, bardasht DOUBLE, user_name VARCHAR(255), system_date VARCHAR(10), system_time VARCHAR(8));" &
        "INSERT INTO givtake VALUES (1, 102, 'مریم احمدی', '1388-02-11', 'واریز ماهانه', 1, 200000, 0, 'admin', '1388/02/11', '09:00:00'), (2, 102, 'مریم احمدی', '1388-02-12', 'انتقال', 2, 50000, 0, 'admin', '1388/02/12', '09:30:00');" &
        "CREATE TABLE vam (num INTEGER PRIMARY KEY, girandeh_account_num INTEGER, name VARCHAR(255), [date] VARCHAR(10), mablaq DOUBLE, [desc] VARCHAR(255), karmozd DOUBLE, aqsat_tedad INTEGER, aqsat_mablaq DOUBLE, first_saresid VARCHAR(10), chek_dadeh_ya_na INTEGER, zamen1 VARCHAR(255), zamen2 VARCHAR(255), tasfieh_date VARCHAR(10), hesab_saheb_name VARCHAR(255), user_name VARCHAR(255), system_date VARCHAR(10), system_time VARCHAR(8), sandoq_num INTEGER, sandoq_name VARCHAR(255));" &
        "INSERT INTO vam VALUES (1, 101, 'علی رضایی', '1388-04-01', 1200000, 'وام ازدواج', 120000, 12, 110000, '1388-05-01', 1, 'حسن', 'کریمی', '1389-04-01', 'حسن کریمی', 'admin', '1388/04/01', '11:00:00', 1001, 'صندوق مرکزی');"

    ' A second loan of member 101, for the fund file above.
    Private Const second_loan As String =
        "INSERT INTO vam VALUES (2, 101, 'علی رضایی', '1389-01-01', 500000, 'وام دوم', 50000, 10, 55000, '1389-02-01', 0, '', '', '', '', 'admin', '1389/01/01', '12:00:00', 1001, 'صندوق مرکزی');"

    ''' <summary>
    ''' The success notice the fund importers and the cheque importer show; tests compare the boxes
    ''' they raise against it.
    ''' </summary>
    Private Const done_msg As String = "کاربر گرامی : تبدیل اطلاعات با موفقیت به اتمام رسید"

    ''' <summary>
    ''' The test framework makes a new instance for each Fact, so every test starts on freshly built
    ''' main and info_PR databases.
    ''' </summary>
    Public Sub New()
        fresh()
    End Sub

    ''' <summary>
    ''' Teardown mirrors the constructor: databases rebuilt, the extracted cheque backup removed,
    ''' and the whole temporary tree deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        fresh()
        IO.File.Delete(IO.Path.Combine(folder, "data", "base", "info_PR_old.mdf"))
        ' Directory.Delete throws on a missing folder, and tests that never call old_file or
        ' backup_archive never create old_folder.
        If IO.Directory.Exists(old_folder) Then IO.Directory.Delete(old_folder, True)
    End Sub

    ''' <summary>
    ''' Both databases are rebuilt because the cheque importer and the backup conversion write
    ''' info_PR, while the fund importers write main.
    ''' </summary>
    Private Sub fresh()
        ui.fresh_db("main")
        ui.fresh_db("info_PR")
    End Sub

    ' A new database file db made by sqlite3 from sql.
    Private Shared Sub sqlite(ByVal db As String, ByVal sql As String)
        ' The old file is deleted first because sqlite3 opens an existing database instead of
        ' starting empty, and a second CREATE TABLE would then fail.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(db))
        IO.File.Delete(db)
        ' With -bail, sqlite3 stops at the first failing statement and exits non-zero, so a broken
        ' SQL constant fails the Assert below instead of leaving a half-built file. The path is
        ' quoted for folders with spaces.
        Dim p As Process = Process.Start(New ProcessStartInfo("sqlite3", "-bail """ & db & """") With {.UseShellExecute = False, .RedirectStandardInput = True})
        p.StandardInput.Write(sql)
        ' Closing standard input ends sqlite3's script; without it the process waits for more
        ' input and WaitForExit never returns.
        p.StandardInput.Close()
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    ' An old version's main.mdf under old_folder\data\base.
    Private Function old_file(ByVal sql As String) As String
        ' Always the same path, so each call replaces the previous old file; the folder shape
        ' data\base\main.mdf is the one the importers open.
        Dim f As String = IO.Path.Combine(old_folder, "data", "base", "main.mdf")
        sqlite(f, sql)
        Return f
    End Function

    ''' <summary>
    ''' With no connection string this reads main; callers pass info_PR's connection string to read
    ''' the cheque module.
    ''' </summary>
    Private Shared Function rows(ByVal sql As String, Optional ByVal conn As String = Nothing) As DataTable
        Return major.search_engine(sql, If(conn, zaltatra.My.MySettings.Default.mainConnectionString))
    End Function

    ' Opens the screen through its item in main's tools menu, as a user does; job works on it while main is open.
    Private Shared Sub from_menu(Of T As Form)(ByVal caption As String, ByVal job As Action(Of T))
        ' Single throws unless exactly one child of type T opened, so a menu item opening the
        ' wrong screen, or two screens, fails here. The title check strips the " اورانوس" suffix,
        ' so the caption must equal the rest of the title.
        on_main(Sub(m)
                    ui.click_item(m.tools_menu, caption)
                    Dim f As T = m.MdiChildren.OfType(Of T)().Single()
                    Assert.Equal(caption, f.Text.Replace(" اورانوس", ""))
                    job(f)
                    f.Close()
                End Sub)
    End Sub

    ' Runs job on a main window shown for it.
    Private Shared Sub on_main(ByVal job As Action(Of main))
        ' Finally closes main even when job's assertion throws, so a failing test leaves no window
        ' for the next one.
        Dim m As New main()
        m.Show()
        Try
            job(m)
        Finally
            m.Close()
        End Try
    End Sub

    ' The member groups' list, opened from main's members menu.
    Private Shared Function group_list(ByVal m As main) As customer_group_list
        ui.click_item(m.customers_menu, "افتتاح حساب مشتری ها - انتخاب گروه")
        Return m.MdiChildren.OfType(Of customer_group_list)().Single()
    End Function

    <Fact>
    Public Sub version_5_file_becomes_members_loans_instalments_guarantors_and_signatures_on_the_members_screen()
        ' Both loans of member 101 go into one file, so the import must give each loan its own
        ' payout row and serial.
        Dim f_path As String = old_file(old_fund & second_loan)
        ' A 4×4 JPEG named after member 101, beside the old data\base folder, which is where the
        ' version 5 importer is expected to find signatures.
        IO.Directory.CreateDirectory(IO.Path.Combine(old_folder, "data", "pics", "signature"))
        Using b As New Bitmap(4, 4)
            b.Save(IO.Path.Combine(old_folder, "data", "pics", "signature", "101.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        ' Removed before the import and again at the end, so a zip left by an earlier run cannot
        ' remain in data\base\zip_data.
        Dim zip As String = IO.Path.Combine(folder, "data", "base", "zip_data", "customer_info101.zip")
        IO.File.Delete(zip)
        from_menu(Of db_importer_5)("مبدل اطلاعات نسخه 5 به نسخه 2012",
            Sub(f)
                ' The version 5 screen reads the path from both the dialog and its text box; the
                ' version 4 test sets only the dialog.
                f.oo.FileName = f_path
                f.TextBox1.Text = f_path
                ' Skip(1) drops the first box, the warning that current data will be erased (seen
                ' in full in the no-file test), leaving only the success notice.
                Assert.Equal(done_msg, String.Join("|", ui.boxes_said(Sub() f.Button2.PerformClick(), DialogResult.OK).Skip(1)))
            End Sub)
        Dim info As DataTable = rows("SELECT num, f_name, group_code, status FROM info ORDER BY num")
        ' The old group code 1 comes back as 1001 in every member row, and member 102 gets the
        ' status "بی حساب".
        Assert.Equal({101, 102}, info.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("num"))).ToArray())
        Assert.Equal(1001, info.Rows(0)("group_code"))
        Assert.Equal("بی حساب", info.Rows(1)("status"))
        Dim vam As DataRow = rows("SELECT customer_account_num, customer_name, vam_mablaq, karmozd_amount, per_qest_karmozd, datee, descc FROM vam").Rows(0)
        ' per_qest_karmozd is derived: the old karmozd of 120,000 over 12 instalments gives
        ' 10,000. Old dashed dates such as 1388-04-01 come back with slashes.
        Assert.Equal({"101", "علی رضایی", "1200000", "120000", "10000", "1388/04/01", "وام ازدواج"}, vam.ItemArray.Select(Function(v) v.ToString()).ToArray())
        Dim qest As DataRow = rows("SELECT daryaft_date, descc, sanad_numm FROM aqsat").Rows(0)
        Assert.Equal("1388/05/03", qest("daryaft_date"))
        ' The old instalment's system_time, 10:20:30, is kept in descc, since the current aqsat
        ' row has no time column.
        Assert.Equal("10:20:30", qest("descc"))
        Assert.True(CInt(qest("sanad_numm")) > 0)
        Dim giv As DataTable = rows("SELECT account_num, amalkard, daryaft_sum, pardakht_sum, [desc] FROM givtake ORDER BY num")
        ' An old row with variz above zero becomes amalkard "واریز", and desc joins the old
        ' amalkard and system_time with a hyphen.
        Assert.Equal({"102", "واریز", "200000", "0", "واریز ماهانه-09:00:00"}, giv.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
        ' The second deposit's old amalkard, "انتقال", is neither deposit nor withdrawal, so only
        ' "-" and its time remain in desc.
        Assert.Equal("-09:30:00", giv.Rows(1)("desc"))
        ' The third row by num is the first loan's payout: its 1,200,000 is written as
        ' pardakht_sum after the two imported deposits.
        Assert.Equal(1200000.0, giv.Rows(2)("pardakht_sum"))
        ' Each of member 101's two loans gives one payout row, numbered 1 and 2 for that member.
        Assert.Equal({"1", "2"}, rows("SELECT serial FROM givtake WHERE account_num = 101 ORDER BY num").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray())
        Dim zamen As DataRow = rows("SELECT n_zamen, f_zamen, id_sanad, address FROM vam_zamen").Rows(0)
        ' zamen1 and zamen2 become the guarantor's first and last name, and id_sanad holds the
        ' loan's num, 1. The old settlement date and cheque owner are joined into address. The
        ' second loan, with empty guarantors, is not checked here.
        Assert.Equal({"حسن", "کریمی", "1", "تاریخ تسویه:1389-04-01 - صاحب حساب چک: حسن کریمی"}, zamen.ItemArray.Select(Function(v) v.ToString()).ToArray())
        Dim box As DataRow = rows("SELECT first_cash, system_time FROM sandoq").Rows(0)
        ' The old first cash of 500 is not carried over; the imported cash box starts at 0 and
        ' gets a fresh hh:mm:ss time.
        Assert.Equal(0.0, box("first_cash"))
        Assert.Matches("^\d\d:\d\d:\d\d$", box("system_time").ToString())
        ' One expense row and one income row, each read as descc then hazineh_moeen_name and
        ' joined with "|": the expense gets "متفرقه" and the income "عمومی".
        Assert.Equal("کرایه|متفرقه|هدیه|عمومی", String.Join("|", rows("SELECT descc, hazineh_moeen_name FROM hazineh").Rows(0).ItemArray.Concat(rows("SELECT descc, hazineh_moeen_name FROM income").Rows(0).ItemArray)))
        ' The member's signature shows on the member's screen (its group's accounts, F2 on the group list).
        on_main(Sub(m)
                    ' Button1 on the group list opens the member screen for the chosen group,
                    ' whose first record must be member 101.
                    group_list(m).Button1.PerformClick()
                    Dim member As customer_register = m.MdiChildren.OfType(Of customer_register)().Single()
                    Assert.Equal("101", member.NumLabel1.Text)
                    ' Button3 loads the signature; a non-null image shows the JPEG was copied
                    ' where the member screen reads it.
                    member.Button3.PerformClick()
                    Assert.NotNull(member.PictureBox1.Image)
                End Sub)
        IO.File.Delete(zip)
    End Sub

    <Fact>
    Public Sub version_4_file_becomes_members_of_a_group_with_a_loan_its_instalment_guarantor_and_cash_box()
        Dim f_path As String = old_file(old_fund & second_loan)
        from_menu(Of db_importer_4)("مبدل اطلاعات نسخه 4 به نسخه 2012",
            Sub(f)
                f.oo.FileName = f_path
                Assert.Equal(done_msg, String.Join("|", ui.boxes_said(Sub() f.Button2.PerformClick(), DialogResult.OK).Skip(1)))
            End Sub)
        ' The version 4 import puts both members into group 1001.
        Assert.Equal(2, rows("SELECT num FROM info WHERE group_code = 1001").Rows.Count)
        Dim vam As DataRow = rows("SELECT customer_account_num, customer_name, vam_mablaq, sandoq_num FROM vam").Rows(0)
        ' The loan and its instalment name cash box 1001, the old sandoq num.
        Assert.Equal({"101", "علی رضایی", "1200000", "1001"}, vam.ItemArray.Select(Function(v) v.ToString()).ToArray())
        Dim qest As DataRow = rows("SELECT vam_number, daryaft_date, sandoq_num FROM aqsat").Rows(0)
        Assert.Equal({"1", "1388/05/03", "1001"}, qest.ItemArray.Select(Function(v) v.ToString()).ToArray())
        ' Four rows: the two imported deposits plus one payout for each of the two loans.
        Assert.Equal(4, rows("SELECT num FROM givtake").Rows.Count)
        Assert.Equal({"1", "2"}, rows("SELECT serial FROM givtake WHERE account_num = 101 ORDER BY num").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray())
        ' Unlike the version 5 import, desc is the old amalkard alone, with no time suffix, and
        ' the "انتقال" row is left empty.
        Assert.Equal({"واریز ماهانه", ""}, rows("SELECT [desc] FROM givtake WHERE num <= 2 ORDER BY num").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray())
        Assert.Equal("حسن", rows("SELECT n_zamen FROM vam_zamen").Rows(0)("n_zamen"))
        ' The group and the cash box the converted rows name are there: the group list reaches both members, the
        ' cash-box chooser offers the cash box.
        on_main(Sub(m)
                    ' The count label reads 2 only if group 1001 exists in the group register and
                    ' holds both imported members.
                    Assert.Equal("2", group_list(m).sum_lbl.Text)
                    ' No box is raised while the chooser opens, which it needs when cash boxes
                    ' exist.
                    Assert.Empty(ui.boxes_said(Sub() ui.click_item(m.banks_menu, "تعیین صندوق پیش فرض")))
                    Dim chooser As current_sandoq = m.MdiChildren.OfType(Of current_sandoq)().Single()
                    Assert.Equal("صندوق مرکزی", chooser.ComboBox1.GetItemText(chooser.ComboBox1.Items(0)))
                End Sub)
    End Sub

    <Fact>
    Public Sub a_conversion_started_without_a_file_leaves_the_funds_data_as_it_was()
        ' A member entered beforehand; it must still be there after both refusals.
        ui.run_sql("INSERT INTO info (num, f_name) VALUES (101, 'علی')")
        ' Two boxes in order: the erase warning, then the invalid-file notice. The double spaces
        ' are part of the program's text and must match exactly.
        Dim refused As String = "اخطار: همه اطلاعاتی که در این برنامه  ثبت کرده اید  هنگام تبدیل پاک خواهد شد.|فایل انتخاب شده معتبر نیست"
        ' oo.FileName is never set, so each importer meets no file and refuses after its warning.
        from_menu(Of db_importer_4)("مبدل اطلاعات نسخه 4 به نسخه 2012", Sub(f) Assert.Equal(refused, String.Join("|", ui.boxes_said(Sub() f.Button2.PerformClick(), DialogResult.OK))))
        from_menu(Of db_importer_5)("مبدل اطلاعات نسخه 5 به نسخه 2012", Sub(f) Assert.Equal(refused, String.Join("|", ui.boxes_said(Sub() f.Button2.PerformClick(), DialogResult.OK))))
        Assert.Equal(1, rows("SELECT num FROM info").Rows.Count)
    End Sub

    <Fact>
    Public Sub version_4_or_5_file_gives_the_cheque_modules_banks_and_cheques_with_their_state()
        ' A cheque module file: a bank, and two cheques whose alarm_result is NULL on one and 'no'
        ' on the other.
        Dim f_path As String = old_file(
            "CREATE TABLE bank_info (num INTEGER PRIMARY KEY, bank_name VARCHAR(255), shobe VARCHAR(255), account_number VARCHAR(255), first_mojoodi DOUBLE, owner_name VARCHAR(255));" &
            "INSERT INTO bank_info VALUES (1, 'ملی', 'مرکزی', '0101', 0, 'صندوق');" &
            "CREATE TABLE info (num INTEGER PRIMARY KEY, check_date VARCHAR(10), price DOUBLE, girandeh VARCHAR(255), alarm_result VARCHAR(255), bank_name VARCHAR(255), bank_code INTEGER, cheq_num VARCHAR(255));" &
            "INSERT INTO info VALUES (1, '1390/01/05', 500000, 'علی رضایی', NULL, 'ملی', 1, '1001'), (2, '1390/02/05', 700000, 'مریم احمدی', 'no', 'ملی', 1, '1002');")
        from_menu(Of db_importer_4_5)("مبدل اطلاعات نسخه 4 یا 5 به نسخه 2012",
            Sub(f)
                f.oo.FileName = f_path
                ' This screen shows the success notice alone, so no box is skipped.
                Assert.Equal(done_msg, String.Join("|", ui.boxes_said(Sub() f.Button2.PerformClick(), DialogResult.OK)))
            End Sub)
        Dim pr As String = zaltatra.My.MySettings.Default.info_PRConnectionString
        Assert.Equal("مرکزی", rows("SELECT shobe FROM bank_info", pr).Rows(0)("shobe"))
        Dim cheques As DataTable = rows("SELECT girandeh, price, statuss FROM info ORDER BY num", pr)
        ' A cheque with a NULL alarm_result comes in as "پاس شد".
        Assert.Equal({"علی رضایی", "500000", "پاس شد"}, cheques.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
        ' The cheque with 'no' comes in as "در جریان وصول".
        Assert.Equal("در جریان وصول", cheques.Rows(1)("statuss"))
    End Sub

    <Fact>
    Public Sub a_file_without_the_bank_table_keeps_the_cheque_modules_banks_and_says_no_success()
        Dim pr As String = zaltatra.My.MySettings.Default.info_PRConnectionString
        ' A bank already in info_PR; with no bank_info in the file, the importer must leave this
        ' row untouched.
        ui.run_sql_on(pr, "INSERT INTO bank_info (num, bank_name, shobe) VALUES (1, 'ملی', 'مرکزی')")
        Dim f_path As String = old_file("CREATE TABLE info (num INTEGER PRIMARY KEY, girandeh VARCHAR(255), alarm_result VARCHAR(255));")
        from_menu(Of db_importer_4_5)("مبدل اطلاعات نسخه 4 یا 5 به نسخه 2012",
            Sub(f)
                f.oo.FileName = f_path
                ' The file has an info table but no bank_info, so the success notice must not be
                ' among the boxes.
                Assert.DoesNotContain(done_msg, ui.boxes_said(Sub() f.Button2.PerformClick(), DialogResult.OK))
            End Sub)
        Assert.Equal("مرکزی", rows("SELECT shobe FROM bank_info", pr).Rows(0)("shobe"))
    End Sub

    ' A 2011/2012 backup archive (password zip) holding the given files under their entry names.
    Private Function backup_archive(ByVal ParamArray entries As String()) As String
        ' The archive lives in old_folder, so Dispose removes it.
        Dim archive As String = IO.Path.Combine(old_folder, "backup.sa2")
        Dim z As New C1.C1Zip.C1ZipFile
        ' Create makes the empty archive; the password is set before the entries are added and
        ' before Open.
        z.Create(archive)
        z.Password = "422422"
        z.Open(archive)
        ' Entries come in pairs: a source file path, then its entry name inside the archive. An
        ' odd count would index past the end.
        For i As Integer = 0 To entries.Length - 1 Step 2
            z.Entries.Add(entries(i), entries(i + 1))
        Next
        z.Close()
        Return archive
    End Function

    ' Converts the archive on db_converter_2012 (its worker runs until the start button is enabled again).
    Private Shared Function convert(ByVal archive As String) As List(Of String)
        ' Filled inside the closure; it stays Nothing only if from_menu fails before job runs.
        Dim said As List(Of String) = Nothing
        from_menu(Of db_converter_2012)("تبدیل اطلاعات نسخه 2012 - 2011 - نسخه 5 جدید و 4 جدید  به نسخه 2014",
            Sub(f)
                f.TextBox2.Text = archive
                said = ui.boxes_said(Sub()
                                         f.start_butt.PerformClick()
                                         ' The conversion runs on a worker that keeps start_butt
                                         ' disabled while busy. DoEvents lets its completion reach
                                         ' the UI thread. The 20-second cap stops a stuck
                                         ' conversion from blocking the run, and the assertions on
                                         ' said then fail.
                                         Dim until As Date = Now.AddSeconds(20)
                                         While Not f.start_butt.Enabled AndAlso Now < until
                                             Application.DoEvents()
                                             Threading.Thread.Sleep(20)
                                         End While
                                     End Sub, DialogResult.OK)
            End Sub)
        Return said
    End Function

    <Fact>
    Public Sub backup_archive_of_2012_replaces_the_database_files()
        Dim backup_db As String = IO.Path.Combine(old_folder, "main.mdf")
        ' Two members are written into the live main.mdf, copied out as the backup's main.mdf, and
        ' removed by fresh(); they can only come back through the conversion.
        ui.run_sql("INSERT INTO info (num, f_name, l_name, group_code) VALUES (101, 'علی', 'رضایی', 1001), (102, 'مریم', 'احمدی', 1001)")
        IO.Directory.CreateDirectory(old_folder)
        IO.File.Copy(IO.Path.Combine(folder, "data", "base", "main.mdf"), backup_db)
        fresh()
        ' The cheque module's database of the backup comes as info_PR_old.mdf, which takes info_PR.mdf's place.
        Dim cheques_db As String = IO.Path.Combine(old_folder, "info_PR_old.mdf")
        ' The backup's cheque database holds bank 'مرکزی', absent from a fresh info_PR, so reading
        ' it afterwards shows info_PR_old.mdf took info_PR.mdf's place.
        sqlite(cheques_db, "CREATE TABLE bank_info (num INTEGER PRIMARY KEY, shobe VARCHAR(255)); INSERT INTO bank_info VALUES (1, 'مرکزی');")
        ' Three entries under data\base: the backup main.mdf, the current info_PR.mdf, and the
        ' cheque backup as info_PR_old.mdf.
        Dim said As List(Of String) = convert(backup_archive(backup_db, "data\base\main.mdf", IO.Path.Combine(folder, "data", "base", "info_PR.mdf"), "data\base\info_PR.mdf", cheques_db, "data\base\info_PR_old.mdf"))
        Assert.Equal("دریافت اطلاعات با موفقیت به پایان رسید", String.Join("|", said))
        Dim info As DataTable = rows("SELECT num, l_name FROM info ORDER BY num")
        Assert.Equal(2, info.Rows.Count)
        ' Ordered by num, row 1 is member 102, whose last name is "احمدی".
        Assert.Equal("احمدی", info.Rows(1)("l_name"))
        Assert.Equal("مرکزی", rows("SELECT shobe FROM bank_info", zaltatra.My.MySettings.Default.info_PRConnectionString).Rows(0)("shobe"))
    End Sub

    <Fact>
    Public Sub archive_without_the_cheque_database_is_refused_and_nothing_is_extracted()
        Dim backup_db As String = old_file("CREATE TABLE info (num INTEGER PRIMARY KEY);")
        ' Only main.mdf is archived; the converter needs the cheque database too and refuses.
        Dim said As List(Of String) = convert(backup_archive(backup_db, "data\base\main.mdf"))
        Assert.Equal("کاربر گرامی: فایل انتخاب شده فایل پشتیبانی نسخه 2012 نیست", String.Join("|", said))
        ' main keeps its fresh state, with no members.
        Assert.Equal(0, rows("SELECT num FROM info").Rows.Count)
    End Sub

    <Fact>
    Public Sub pasted_rows_become_members_of_the_chosen_group_and_the_backup_taken_first_restores()
        ' Cleared so the restore below can only use the backup this test's save makes.
        IO.File.Delete(IO.Path.Combine(folder, "data", "base", "main_bak.mdf"))
        from_menu(Of importer)("مبدل اطلاعات به نرم افزار صندوق قرض الحسنه",
            Sub(f)
                ' Button7 opens the group dialog, where "کارمندان" is entered as a new group and
                ' confirmed.
                ui.answering(Of vahed_archive)(Sub(v)
                                                   v.vahed_box.Text = "کارمندان"
                                                   v.Button1.PerformClick()
                                               End Sub, Sub() f.Button7.PerformClick())
                ' ComboBox1 picks the new group. ComboBox2 picks the column the clipboard fills:
                ' index 0 for account numbers, index 2 for first names. Pasted lines pair up by
                ' order.
                f.ComboBox1.SelectedIndex = 1
                f.ComboBox2.SelectedIndex = 0
                Clipboard.SetText("5001" & vbCrLf & "5002")
                f.Button1.PerformClick()
                f.ComboBox2.SelectedIndex = 2
                Clipboard.SetText("علی" & vbCrLf & "مریم")
                f.Button1.PerformClick()
                ' Button9 saves; the last box holds the count of rows saved.
                Assert.Equal("کاربر گرامی: تعداد ردیف های ذخیره شده برابر است با: 2", ui.boxes_said(Sub() f.Button9.PerformClick(), DialogResult.OK).Last())
                Dim info As DataTable = rows("SELECT num, f_name, group_code, group_name FROM info ORDER BY num")
                Assert.Equal(2, info.Rows.Count)
                ' The new group was numbered 1002, and each member carries both its code and its
                ' name.
                Assert.Equal({"5002", "مریم", "1002", "کارمندان"}, info.Rows(1).ItemArray.Select(Function(v) v.ToString()).ToArray())
                ' The restore brings back main.mdf as the save's backup found it: the groups, no members.
                ui.boxes_said(Sub() f.Button11.PerformClick(), DialogResult.OK)
                Assert.Equal(0, rows("SELECT num FROM info").Rows.Count)
                ' Two groups: the one a fresh database has, plus "کارمندان" added before the save.
                Assert.Equal(2, rows("SELECT num FROM group_register").Rows.Count)
            End Sub)
        IO.File.Delete(IO.Path.Combine(folder, "data", "base", "main_bak.mdf"))
    End Sub

    <Fact>
    Public Sub pasted_account_numbers_already_taken_or_not_numbers_are_left_out()
        ' Group 7 exists, and account 5001 is already taken by a member of group 3.
        ui.run_sql("INSERT INTO group_register (num, name_group) VALUES (7, 'کارمندان')", "INSERT INTO info (num, f_name, group_code) VALUES (5001, 'رضا', 3)")
        from_menu(Of importer)("مبدل اطلاعات به نرم افزار صندوق قرض الحسنه",
            Sub(f)
                ' Index 0 picks group 7, as the stored 5003 row below shows.
                f.ComboBox1.SelectedIndex = 0
                f.ComboBox2.SelectedIndex = 0
                Clipboard.SetText("5001" & vbCrLf & "الف" & vbCrLf & "5003")
                f.Button1.PerformClick()
                ' Row colours mark each pasted number: yellow for the taken 5001, red for "الف",
                ' which is no number, green for the new 5003.
                Assert.Equal({Color.Yellow, Color.Red, Color.LightGreen}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Style.BackColor).ToArray())
                ' Only the green row is saved.
                Assert.Equal("کاربر گرامی: تعداد ردیف های ذخیره شده برابر است با: 1", ui.boxes_said(Sub() f.Button9.PerformClick(), DialogResult.OK).Last())
            End Sub)
        Dim info As DataTable = rows("SELECT num, f_name, group_code FROM info ORDER BY num")
        ' 5001 keeps its old name and group, 5003 is added to group 7 with no first name, and
        ' "الف" is left out.
        Assert.Equal({"5001|رضا|3", "5003||7"}, info.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray())
        IO.File.Delete(IO.Path.Combine(folder, "data", "base", "main_bak.mdf"))
    End Sub

    <Fact>
    Public Sub a_group_chosen_after_the_table_below_is_emptied_gives_no_error()
        ui.run_sql("INSERT INTO group_register (num, name_group) VALUES (7, 'کارمندان'), (8, 'بازنشستگان')")
        from_menu(Of importer)("مبدل اطلاعات به نرم افزار صندوق قرض الحسنه",
            Sub(f)
                f.ComboBox1.SelectedIndex = 0
                f.ComboBox2.SelectedIndex = 2
                Clipboard.SetText("علی" & vbCrLf & "مریم")
                f.Button1.PerformClick()
                ' Button10 empties the table below; choosing a group afterwards must raise no box,
                ' such as an error over the missing rows.
                f.Button10.PerformClick()
                Assert.Empty(ui.boxes_said(Sub() f.ComboBox1.SelectedIndex = 1))
            End Sub)
    End Sub
End Class
