''' <summary>
''' Copies records from an older Access database file into this program's tables, adding computed
''' columns and accounting documents along the way. Button1 picks the source file. After a warning
''' prompt, Button2 calls public_objects.deleter and then runs six conversion steps in a fixed
''' order: members, loan requests, installments, deposits and withdrawals, loans, and guarantors.
''' Each step reads a source table through search_engine and merges it into a typed DataTable. It
''' then rewrites columns row by row, marks every row as Added so its table adapter inserts them
''' all, and sets conv_failed when it catches an error. Progress flows through ListBox1, Label5 and
''' the total_tb and percent_tb text boxes, whose change handlers drive ProgressBar1.
''' </summary>
Public Class db_importer_4
    ' Set by the conversion steps when they catch an exception; Button2 then says no success.
    Private conv_failed As Boolean
    ''' <summary>
    ''' Zip archive shared by att_saver, which creates and opens it, and coppier, which adds entries
    ''' to it.
    ''' </summary>
    Dim ff As New C1.C1Zip.C1ZipFile
    Dim fs As New olampus_ns.ini_reader.IniReader("")
    ''' <summary>
    ''' Only stores the chosen path in TextBox1 and warns when it fails the check; the conversion
    ''' itself reads oo.FileName again in Button2. Any exception here is swallowed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            oo.ShowDialog()
            TextBox1.Text = oo.FileName

            ' Both operands of And are evaluated. The extension test is case-sensitive, so a path
            ' ending in ".MDF" is rejected. Button2 applies a stricter test on the whole file
            ' name.
            If System.IO.File.Exists(oo.FileName) And System.IO.Path.GetExtension(oo.FileName) = ".mdf" Then

            Else
                MsgBox("فایل انتخاب شده معتبر نیست", MsgBoxStyle.Information, "")
                Exit Sub
            End If

        Catch ex As Exception

        End Try
    End Sub
    'old_file_path:آدرس فایل دیتابیس اصلی به عنوان ورودی 
    Public Sub tables_conv_info_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        ' ods is cleared but never filled; dt is replaced by the search_engine result below.
        Dim params As String
        Dim ods As New DataSet
        Dim dt As New DataTable


        Try
            dt.Clear()
            table_name.Clear()
            ods.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل اطلاعات اعضاء. لطفا صبور باشید ...")
            Label5.Text = "در حال تبدیل اطلاعات اعضاء"

            ' Runs before anything is read from the old file, so it has already executed even when
            ' the read below throws.
            InfoTableAdapter.DeleteQuery_convert_all()

            ' Every conversion method builds this same Jet OLE DB connection string, with the
            ' selected file as its Data Source.
            params = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            ' The source table is chosen by the destination DataTable's TableName, so the old file
            ' must contain a table of that exact name.
            dt = public_objects.major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, params)

            ' The single-argument Merge uses MissingSchemaAction.Add, so source columns unknown to
            ' the destination are added to it. The later steps pass Ignore and drop such columns
            ' instead.
            table_name.Merge(dt)
            total_tb.Text = CStr(table_name.Rows.Count)
            ' Every imported member gets the same fixed group, account state and status values,
            ' whatever the source held.
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).Item("group_code") = 1001
                table_name.Rows(i).Item("group_name") = "حساب قرض الحسنه"
                table_name.Rows(i).Item("st_account") = "حساب باز"
                table_name.Rows(i).Item("status") = "بی حساب"
                ' Writing percent_tb fires percent_tb_TextChanged, which moves ProgressBar1.
                ' total_tb was set just before this, so the bar's Maximum is already in place.
                percent_tb.Text = CStr(i + 1)
                Application.DoEvents()
            Next
            ' SetAdded only accepts rows in the Unchanged state, so the edits above are accepted
            ' first. Without this call the next loop would throw on the Modified rows.
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                ' Marking each row Added makes the adapter's Update issue an insert for every row,
                ' not an update against rows the database does not hold.
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next

            Dim ta As String = ""
            ' GetChanges returns Nothing when the table is empty, and the count is then reported
            ' as 0 without calling Update.
            If Not (table_name.GetChanges Is Nothing) Then
                ta = InfoTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                ta = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " + ta + " ) عدد اطلاعات اعضاء با موفقیت تبدیل شد")

        Catch ex As Exception
            ' Button2 disables the form while converting and enables it again at its end.
            conv_failed = True
            ' The error is shown and the method returns normally, so Button2 goes on to the next
            ' step.
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    'old_file_path:آدرس فایل دیتابیس اصلی به عنوان ورودی 
    Public Sub tables_conv_vam_request_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim params As String
        Dim ods As New DataSet
        Dim dt As New DataTable


        Try
            dt.Clear()
            table_name.Clear()
            ods.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل تقاضاهای وام. لطفا صبور باشید ...")
            Label5.Text = "در حال تبدیل تقاضاهای وام"

            Vam_requestTableAdapter.DeleteQuery_convert_all()

            params = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            dt = public_objects.major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, params)

            table_name.Merge(dt)
            total_tb.Text = CStr(table_name.Rows.Count)
            For i As Integer = 0 To table_name.Rows.Count - 1
                ' All imported loan requests are marked with the same paid status.
                table_name.Rows(i).Item("paid_status") = "پرداخت شد"
                percent_tb.Text = CStr(i + 1)
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next

            Dim ta As String = ""
            If Not (table_name.GetChanges Is Nothing) Then
                ta = Vam_requestTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                ta = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " + ta + " ) عدد اطلاعات تقاضاهای وام با موفقیت تبدیل شد")

        Catch ex As Exception
            conv_failed = True
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub
    'old_file_path:آدرس فایل دیتابیس اصلی به عنوان ورودی 
    Public Sub tables_conv_aqsat_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim params As String
        Dim ods As New DataSet
        Dim dt As New DataTable


        Try
            dt.Clear()
            table_name.Clear()
            ods.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل اقساط. لطفا صبور باشید ...")
            Label5.Text = "در حال تبدیل اقساط"
            ' Selecting the last item scrolls ListBox1 to the newest message.
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1

            params = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            AqsatTableAdapter.DeleteQuery_convert_all()
            dt = public_objects.major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, params)

            ' Source columns missing from the destination schema are dropped, not added.
            table_name.Merge(dt, False, MissingSchemaAction.Ignore)
            ' This label is never shown. sanad_creator is handed the label, and the label's Text
            ' is read back below as the new document number.
            Dim test_lb As New Label
            test_lb.Name = "test_lb"
            total_tb.Text = CStr(table_name.Rows.Count)
            For i As Integer = 0 To table_name.Rows.Count - 1
                ' Each installment row gets its own document from a "new" call followed by a
                ' "save" call. Val turns label text that does not start with a number into 0.
                public_objects.sanad_creator(test_lb, "new", "اقساط نقد", "")
                public_objects.sanad_creator(test_lb, "save", "اقساط نقد", "")
                table_name.Rows(i).Item("sanad_numm") = Val(test_lb.Text)
                table_name.Rows(i).Item("sandoq_num") = 1001
                table_name.Rows(i).Item("sandoq_name") = "صندوق مرکزی"

                ' Dates are turned into strings with dashes replaced by slashes, the form the
                ' later steps also store.
                table_name.Rows(i).Item("daryaft_date") = public_objects.major.dt_compute_to_string(table_name.Rows(i).Item("daryaft_date")).Replace("-", "/")
                table_name.Rows(i).Item("saresid_date") = public_objects.major.dt_compute_to_string(table_name.Rows(i).Item("saresid_date")).Replace("-", "/")
                percent_tb.Text = CStr(i + 1)
                Application.DoEvents()
                Dim mem As Integer = 0
                Try
                    mem = mem + 1
                    If mem = 1000 Then
                        mem = 0
                        public_objects.major.memory_reducer()
                    End If
                Catch ex As Exception
                    mem = 0
                End Try
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next

            Dim ta As String = ""
            If Not (table_name.GetChanges Is Nothing) Then
                ta = AqsatTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                ta = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " + ta + " ) عدد اطلاعات اقساط با موفقیت تبدیل شد")

        Catch ex As Exception
            conv_failed = True
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub
    'old_file_path:آدرس فایل دیتابیس اصلی به عنوان ورودی 
    Public Sub tables_conv_variz_bardasht_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim params As String
        Dim ods As New DataSet
        Dim dt As New DataTable


        Try
            dt.Clear()
            table_name.Clear()
            ods.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل واریز و برداشت ها. لطفا صبور باشید ...")
            Label5.Text = "در حال تبدیل واریز و برداشت ها"
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            params = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            GivtakeTableAdapter.DeleteQuery_convert_all()
            dt = public_objects.major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, params)
            ' Renaming the source columns to the destination names lets Merge copy the deposit and
            ' withdrawal amounts into daryaft_sum and pardakht_sum.
            dt.Columns.Item("variz").ColumnName = "daryaft_sum"
            dt.Columns.Item("bardasht").ColumnName = "pardakht_sum"
            dt.AcceptChanges()

            table_name.Merge(dt, False, MissingSchemaAction.Ignore)
            Dim test_lb As New Label
            test_lb.Name = "test_lb"

            Dim key_word As String = ""
            total_tb.Text = CStr(table_name.Rows.Count)
            Dim y As String
            For i As Integer = 0 To table_name.Rows.Count - 1

                ' amalkard holds the old free-text operation label, which is reduced below to one
                ' of two kinds.
                y = public_objects.major.dt_compute_to_string(table_name.Rows(i).Item("amalkard"))
                Dim x2 As String = "نامشخص"
                key_word = ""
                ' The deposit word is tested first, so a label holding both words counts as a
                ' deposit. An exact match leaves desc empty. Any longer label is kept whole in
                ' desc, so a label made of the deposit word plus extra text yields a deposit whose
                ' description is that full label.
                If y.Contains("واریز") Then
                    x2 = "واریز"
                    If y = "واریز" Then
                        key_word = ""
                    Else
                        key_word = y
                    End If
                ElseIf y.Contains("برداشت") Then
                    x2 = "برداشت"
                    If y = "برداشت" Then
                        key_word = ""
                    Else
                        key_word = y
                    End If
                End If
                ' With neither word present, the amounts decide and desc stays empty. For example,
                ' daryaft_sum 500 and pardakht_sum 0 give a deposit, while equal amounts, 0 and 0
                ' included, give a withdrawal.
                If x2 = "نامشخص" Then
                    Dim t1 As Double = public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("daryaft_sum"))
                    Dim t2 As Double = public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("pardakht_sum"))
                    If t1 > t2 Then
                        x2 = "واریز"
                    Else
                        x2 = "برداشت"
                    End If
                End If

                ' The document type passed to sanad_creator follows the kind chosen above.
                Dim x1 As String = CStr(IIf(x2 = "واریز", "واریز نقدی", "برداشت نقدی"))
                public_objects.sanad_creator(test_lb, "new", x1, "")
                public_objects.sanad_creator(test_lb, "save", x1, "")
                table_name.Rows(i).Item("sanad_numm") = Val(test_lb.Text)
                table_name.Rows(i).Item("sandoq_num") = 1001
                table_name.Rows(i).Item("sandoq_name") = "صندوق مرکزی"
                ' amalkard is overwritten with the normalized kind; any original extra text
                ' survives only in desc.
                table_name.Rows(i).Item("amalkard") = x2
                table_name.Rows(i).Item("desc") = key_word
                percent_tb.Text = CStr(i + 1)
                table_name.Rows(i).Item("date") = public_objects.major.dt_compute_to_string(table_name.Rows(i).Item("date")).Replace("-", "/")

                Application.DoEvents()
                ' mem has no initializer, so VB keeps its value across loop passes, and
                ' memory_reducer runs once every 1000 rows.
                Dim mem As Integer
                Try
                    mem = mem + 1
                    If mem = 1000 Then
                        mem = 0
                        public_objects.major.memory_reducer()
                    End If
                Catch ex As Exception
                    mem = 0
                End Try
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next

            Dim ta As String = ""
            If Not (table_name.GetChanges Is Nothing) Then
                ta = GivtakeTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                ta = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " + ta + " ) عدد اطلاعات واریز و برداشت ها با موفقیت تبدیل شد")

        Catch ex As Exception
            conv_failed = True
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    'old_file_path:آدرس فایل دیتابیس اصلی به عنوان ورودی 
    Public Sub tables_conv_vam_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim params As String
        Dim ods As New DataSet
        Dim dt As New DataTable
        Try
            dt.Clear()
            table_name.Clear()
            ods.Clear()
            ' givtake was filled and saved by the previous step. Clearing it leaves only the
            ' withdrawal rows built in this loop, which the Select count below and the Update at
            ' the end rely on.
            Me.Cyvoro.givtake.Clear()


            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل  وام ها. لطفا صبور باشید ...")
            Label5.Text = "در حال تبدیل  وام ها"
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1

            VamTableAdapter.DeleteQuery_convert_all()

            params = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            dt = public_objects.major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, params)
            ' These renames map the old loan columns onto the new names so Merge fills them. The
            ' renamed columns datee, vam_mablaq and karmozd_amount are read by the computations
            ' below.
            dt.Columns.Item("girandeh_account_num").ColumnName = "customer_account_num"
            dt.Columns.Item("name").ColumnName = "customer_name"
            dt.Columns.Item("date").ColumnName = "datee"
            dt.Columns.Item("mablaq").ColumnName = "vam_mablaq"
            dt.Columns.Item("desc").ColumnName = "descc"
            dt.Columns.Item("karmozd").ColumnName = "karmozd_amount"
            dt.AcceptChanges()

            table_name.Merge(dt, False, MissingSchemaAction.Ignore)
            Dim test_lb As New Label
            test_lb.Name = "test_lb"

            Dim key_word As String = ""
            total_tb.Text = CStr(table_name.Rows.Count)
            ' Each loan gets two documents: the payout's number goes to sanad_numm and the
            ' deposit-to-account one to sanad_numm_variz. test_lb is reused, so each number is
            ' read right after its own save.
            For i As Integer = 0 To table_name.Rows.Count - 1
                key_word = "پرداخت وام"
                public_objects.sanad_creator(test_lb, "new", key_word, "")
                public_objects.sanad_creator(test_lb, "save", key_word, "")
                table_name.Rows(i).Item("sanad_numm") = Val(test_lb.Text)

                key_word = "واریز وام به حساب"
                public_objects.sanad_creator(test_lb, "new", key_word, "")
                public_objects.sanad_creator(test_lb, "save", key_word, "")
                table_name.Rows(i).Item("sanad_numm_variz") = Val(test_lb.Text)

                ' Schedule and fee settings are fixed for every imported loan; fee type code 0
                ' pairs with the split-over-installments text.
                table_name.Rows(i).Item("sarresid_inteval") = "1 ماه"
                table_name.Rows(i).Item("sarresid_inteval_days") = 3
                table_name.Rows(i).Item("karmozd_take_type") = "تقسیم کارمزد روی اقساط"
                table_name.Rows(i).Item("karmozd_take_type_code") = 0

                Dim per_qest_k As Double
                ' A zero installment count gives a zero per-installment fee instead of a division
                ' by zero.
                If public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("aqsat_tedad")) = 0 Then
                    per_qest_k = 0
                Else
                    ' The \ operator converts both Doubles to Long and truncates the quotient. A
                    ' fee of 1000 over 3 installments gives 333, and an installment amount of 5000
                    ' then gives per_qest_mablaq 4667 on the next line.
                    per_qest_k = public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("karmozd_amount")) \ public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("aqsat_tedad"))
                End If

                Dim per_qest_m As Double = public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("aqsat_mablaq")) - per_qest_k

                table_name.Rows(i).Item("per_qest_karmozd") = per_qest_k
                table_name.Rows(i).Item("per_qest_mablaq") = per_qest_m
                ' The first installment keeps the full installment amount, fee included.
                table_name.Rows(i).Item("first_qest_mablaq") = table_name.Rows(i).Item("aqsat_mablaq")

                table_name.Rows(i).Item("vam_status") = "تسویه نشده"
                table_name.Rows(i).Item("varizi_vam_mablaq") = table_name.Rows(i).Item("vam_mablaq")
                table_name.Rows(i).Item("vam_type_code") = 1001
                table_name.Rows(i).Item("vam_type") = "قرض الحسنه"
                table_name.Rows(i).Item("request_number") = 0
                table_name.Rows(i).Item("datee") = public_objects.major.dt_compute_to_string(table_name.Rows(i).Item("datee")).Replace("-", "/")
                ' When the old first due date is empty, one is computed from datee through
                ' date_adder_persian. Otherwise the slash-formatted old value is kept.
                key_word = public_objects.major.dt_compute_to_string(table_name.Rows(i).Item("first_saresid")).Replace("-", "/")
                If key_word = "" Then
                    key_word = public_objects.major.dt_compute_to_string(table_name.Rows(i).Item("datee"))
                    table_name.Rows(i).Item("first_saresid") = public_objects.major.date_adder_persian(key_word, 0, 1, 0)
                Else
                    table_name.Rows(i).Item("first_saresid") = key_word
                End If
                table_name.Rows(i).Item("sandoq_num") = 1001
                table_name.Rows(i).Item("sandoq_name") = "صندوق مرکزی"

                '::::::برداشت مبلغ وام و پرداخت به مشتری
                Dim num As Double = GivtakeTableAdapter.max_num().GetValueOrDefault()

                key_word = "برداشت نقدی"
                public_objects.sanad_creator(test_lb, "new", key_word, "")
                public_objects.sanad_creator(test_lb, "save", key_word, "")
                Dim drd As DataRow
                drd = Cyvoro.givtake.NewRow
                drd("num") = num + 1 + i
                drd("sanad_numm") = Val(test_lb.Text)
                ' account_num is stored as a number; the serial lookup below filters on its text
                ' form.
                drd("account_num") = public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("customer_account_num"))
                drd("info") = table_name.Rows(i).Item("customer_name")
                drd("date") = table_name.Rows(i).Item("datee")
                drd("amalkard") = "برداشت"
                drd("give_type") = ""
                ' serial_max reads only rows already saved, so the rows added earlier in this loop for
                ' the same account are counted on top.
                drd("serial") = GivtakeTableAdapter.serial_max(CInt(public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("customer_account_num")))).GetValueOrDefault() + 1 + Cyvoro.givtake.Select("account_num = " & drd("account_num").ToString).Length
                drd("user_name") = table_name.Rows(i).Item("user_name")
                drd("system_date") = table_name.Rows(i).Item("system_date")
                drd("system_time") = table_name.Rows(i).Item("system_time")
                drd("sandoq_num") = table_name.Rows(i).Item("sandoq_num")
                drd("sandoq_name") = table_name.Rows(i).Item("sandoq_name")
                drd("desc") = "برداشت مبلغ وام بشماره: " & public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("num")).ToString & " و پرداخت به مشتری- تبدیل شده از نسخه 5 صندوق"
                drd("daryaft_sum") = 0
                ' The withdrawal pays out varizi_vam_mablaq, set above from vam_mablaq, and
                ' records no deposit.
                drd("pardakht_sum") = public_objects.major.dt_compute_to_double(table_name.Rows(i).Item("varizi_vam_mablaq"))
                drd("mandeh_hesab") = 0
                ' NewRow plus Rows.Add leaves the row Added, so the givtake Update below inserts
                ' it without SetAdded.
                Cyvoro.givtake.Rows.Add(drd)
                '::::::برداشت مبلغ وام و پرداخت به مشتری


                percent_tb.Text = CStr(i + 1)
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next

            Dim ta As String = ""
            If Not (table_name.GetChanges Is Nothing) Then
                ta = VamTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                ta = "0"
            End If

            Dim ta2 As String = ""
            ' Loans are saved before their withdrawal rows. An exception in the loan Update skips
            ' the givtake save, and the catch reports the failure.
            If Not (Cyvoro.givtake.GetChanges Is Nothing) Then
                ta2 = GivtakeTableAdapter.Update(Cyvoro.givtake).ToString
                Cyvoro.givtake.AcceptChanges()
                Application.DoEvents()
            Else
                ta2 = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " + ta + " ) عدد اطلاعات وام ها با موفقیت تبدیل شد")
            ListBox1.Items.Add("تعداد : ( " + ta2 + " ) عدد اطلاعات برداشت مبلغ وام و پرداخت به مشتری با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub
    'old_file_path:آدرس فایل دیتابیس اصلی به عنوان ورودی 
    Public Sub tables_conv_zamen_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim params As String
        Dim ods As New DataSet
        Dim dt As New DataTable


        Try
            dt.Clear()
            table_name.Clear()
            ods.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل  ضامن ها. لطفا صبور باشید ...")
            Label5.Text = "در حال تبدیل  ضامن ها"
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1


            Vam_zamenTableAdapter.DeleteQuery_all_convert()


            params = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"

            ' Guarantors are taken from the old loan table, not from a table named after
            ' vam_zamen.
            dt = public_objects.major.search_engine("SELECT  vam.*  FROM vam", params)


            total_tb.Text = CStr(dt.Rows.Count)
' Rows whose check flag is false are removed. After each removal AcceptChanges drops the row and
' shifts the indexes, so GoTo restarts the For loop from index 0. When the loop finishes, dt holds
' only flagged rows. Flag text that CBool cannot convert throws and ends the step in the Catch.
nat8jaye_avvalie:
100:        For i As Integer = 0 To dt.Rows.Count - 1

                If CBool(public_objects.major.dt_compute_to_string(dt.Rows(i).Item("chek_dadeh_ya_na"))) = False Then
                    dt.Rows(i).Delete()
                    dt.AcceptChanges()
                    GoTo nat8jaye_avvalie
                End If
                percent_tb.Text = CStr(i + 1)

            Next

            ' address and emzakonandeh carry the settlement date and check owner name only until
            ' they are combined below.
            dt.Columns.Item("zamen1").ColumnName = "n_zamen"
            dt.Columns.Item("zamen2").ColumnName = "f_zamen"
            dt.Columns.Item("tasfieh_date").ColumnName = "address"
            dt.Columns.Item("hesab_saheb_name").ColumnName = "emzakonandeh"

            table_name.Merge(dt, False, MissingSchemaAction.Ignore)
            Dim test_lb As New Label
            test_lb.Name = "test_lb"
            ' GetValueOrDefault gives 0 when the stored table has no maximum, so numbering then
            ' starts at 1.
            Dim last_num As Double = Vam_zamenTableAdapter.max_num().GetValueOrDefault()

            total_tb.Text = CStr(table_name.Rows.Count)

            ' With the constraints removed, reassigning num while other rows still hold their old
            ' values cannot trip a unique or key constraint.
            table_name.Constraints.Clear()

            For i As Integer = 0 To table_name.Rows.Count - 1
                ' id_sanad keeps the old loan number, and num becomes a new sequence above
                ' last_num; with last_num 10, rows get 11, 12 and so on.
                table_name.Rows(i).Item("id_sanad") = table_name.Rows(i).Item("num")
                table_name.Rows(i).Item("num") = last_num + 1 + i

                table_name.Rows(i).Item("zamen_type") = "غیر عضو"
                ' The settlement date and the check owner's name are packed into address as
                ' labelled text, and emzakonandeh is then cleared.
                table_name.Rows(i).Item("address") = "تاریخ تسویه:" + table_name.Rows(i).Item("address") + " - " + "صاحب حساب چک: " + table_name.Rows(i).Item("emzakonandeh")
                table_name.Rows(i).Item("emzakonandeh") = ""

                percent_tb.Text = CStr(i + 1)
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next

            Dim ta As String = ""
            If Not (table_name.GetChanges Is Nothing) Then
                ta = Vam_zamenTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                ta = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " + ta + " ) عدد اطلاعات ضامن ها با موفقیت تبدیل شد")

        Catch ex As Exception
            conv_failed = True
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Reads every row of the named table from the old file and takes title from each row where it
    ''' is not DBNull. Nothing here catches errors, so a missing table or title column reaches the
    ''' caller.
    ''' </summary>
    Public Function table_readder(ByVal old_file_path As String, ByVal table_name As String, ByVal arch_table_name As String, ByVal arch_table_num As Integer) As Integer
        Dim ods As New DataSet

        Dim latest_num As Integer
        Dim params As String
        Dim dtt5 As New DataTable
        params = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        dtt5 = public_objects.major.search_engine("SELECT  " & table_name & ".*  FROM " & table_name, params)
        Dim sstr As String
        For g As Integer = 0 To dtt5.Rows.Count - 1
            If IsDBNull(dtt5.Rows(g).Item("title")) = False Then
                sstr = CStr(dtt5.Rows(g).Item("title"))
            End If
            Application.DoEvents()
        Next
        Return latest_num
    End Function

    ''' <summary>
    ''' Builds a zip named from parent_name followed by parent_num under data\base\zip_data. It puts
    ''' the given file into it as data\0 plus its lower-case extension, and adds data\list.stt when
    ''' present.
    ''' </summary>
    Sub att_saver(ByVal file_name As String, ByVal parent_name As String, ByVal parent_num As String)
        Try
            Me.Refresh()
            Dim arch As String = public_objects.major.pathh("\data\base\zip_data\" & parent_name & parent_num & ".zip")
            ' Any existing archive of that name is deleted first, so the new archive replaces it
            ' rather than adding to it.
            If IO.File.Exists(arch) = True Then
                IO.File.Delete(arch)
            End If
            ff.Create(arch)
            ff.Password = "ZIP_PASSWORD_PLACEHOLDER"
            ff.CompressionLevel = C1.C1Zip.CompressionLevelEnum.DefaultCompression
            ff.Open(arch)

            If IO.File.Exists(file_name) Then
                ' Only the extension of the source file is kept. A file ending in ".JPG" becomes
                ' the entry data\0.jpg, so one archive holds at most one such file per extension.
                Dim pl As String = "data\" & "0" & IO.Path.GetExtension(file_name).ToLower
                coppier(file_name, pl)
            End If
            file_name = public_objects.major.pathh("\data\list.stt")
            If IO.File.Exists(file_name) Then
                Dim pl As String = "data\list.stt"
                coppier(file_name, pl)
            End If
        Catch ex As Exception
            ' On failure the archive is closed after the message; coppier reports its own errors
            ' and does not stop this method.
            public_objects.major.msg("بروز خطا در تبدیل امضاء ها-" & ex.ToString)
            ff.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Adds f_name to the ff archive under the entry name pl. A missing file is skipped without a
    ''' message.
    ''' </summary>
    Sub coppier(ByVal f_name As String, ByVal pl As String)
        Try
            If IO.File.Exists(f_name) Then
                ff.Entries.Add(f_name, pl)
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' deleter runs after the file check at the If below, so a rejected file leaves the data
        ' as it was.
        If MsgBox("اخطار: همه اطلاعاتی که در این برنامه  ثبت کرده اید  هنگام تبدیل پاک خواهد شد.", MsgBoxStyle.OkCancel, "اخطار جدی") = MsgBoxResult.Ok Then

            Me.ListBox1.Items.Clear()
            Panel3.Show()


            Try

                ' Only a file named exactly main.mdf is accepted here, which is stricter than the
                ' extension check in Button1.
                If System.IO.File.Exists(oo.FileName) And System.IO.Path.GetFileName(oo.FileName) = "main.mdf" Then
                    public_objects.deleter()
                    Me.Enabled = False
                    ' Six steps, each advancing ProgressBar2 by one; ProgressBar1 tracks rows
                    ' within the current step.
                    ProgressBar2.Maximum = 6
                    ProgressBar2.Value = 0

                    ' Each step catches and reports its own errors. A failed step does not stop
                    ' the later steps, but the success message is then not shown.
                    conv_failed = False
                    ' The order matters: the loan step clears givtake after the deposit step has
                    ' saved it, and numbers its new givtake rows above what that step stored.
                    Me.tables_conv_info_table(oo.FileName, Cyvoro.info)
                    ProgressBar2.Value += 1
                    Me.tables_conv_vam_request_table(oo.FileName, Cyvoro.vam_request)
                    ProgressBar2.Value += 1
                    Me.tables_conv_aqsat_table(oo.FileName, Cyvoro.aqsat)
                    ProgressBar2.Value += 1
                    Me.tables_conv_variz_bardasht_table(oo.FileName, Cyvoro.givtake)
                    ProgressBar2.Value += 1
                    Me.tables_conv_vam_table(oo.FileName, Cyvoro.vam)
                    ProgressBar2.Value += 1
                    Me.tables_conv_zamen_table(oo.FileName, Cyvoro.vam_zamen)
                    ProgressBar2.Value += 1

                    ' Re-enabled on the normal path. Only exceptions outside the steps, such as
                    ' from deleter, reach the Catch, which re-enables the form as well.
                    Me.Enabled = True
                    If Not conv_failed Then MsgBox("کاربر گرامی : تبدیل اطلاعات با موفقیت به اتمام رسید", MsgBoxStyle.Information, "")
                Else
                    MsgBox("فایل انتخاب شده معتبر نیست", MsgBoxStyle.Information, "")
                End If

            Catch ex As Exception
                Me.Enabled = True
                public_objects.major.msg(ex.ToString)

            End Try
            ' Scrolls to the last message whether or not the run succeeded.
            Me.ListBox1.SelectedIndex = Me.ListBox1.Items.Count - 1

            Panel3.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Val gives 0 for empty or non-numeric text. Any error from setting Maximum is ignored.
    ''' </summary>
    Private Sub total_tb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles total_tb.TextChanged
        Try
            Me.ProgressBar1.Maximum = CInt(Val(total_tb.Text))
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A Value outside the bar's range throws, and that exception is ignored, so the bar simply
    ''' does not move.
    ''' </summary>
    Private Sub percent_tb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles percent_tb.TextChanged
        Try
            Me.ProgressBar1.Value = CInt(Val(percent_tb.Text))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the help_cm menu of tutorial entries at Button5.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'عملیات نمایش منو:
        public_objects.major.button_context_menu(Button5, help_cm)
    End Sub


    ''' <summary>
    ''' Each tutorial entry plays one video file located through pathh.
    ''' </summary>
    Private Sub روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1019\p5p_7_8_tools_version4_convertor.wmv"))

    End Sub

    Private Sub روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Click
        public_objects.major.movie_player(public_objects.major.pathh("\data\help\movie\data\tutorial\1022\p2p_new_convert_notes.wmv"))

    End Sub
End Class
