' Converts the data of an older Jet database file into the current program's tables and packs
' signature images into per-customer zip archives. Button1 chooses the source file, and Button2
' runs the whole job: it confirms, calls deleter, then runs signature_convertor followed by nine
' table conversions in a fixed order. Each table step clears its target, reads the source table
' through major.search_engine, fills or rewrites columns row by row, marks every row Added, and
' writes them with its table adapter's Update. The steps share the conv_failed flag and the
' total_tb and percent_tb boxes, whose TextChanged handlers drive ProgressBar1. The loan step
' reuses Cyvoro.givtake, the table the deposit/withdrawal step fills just before it.
Imports C1.C1Zip
Imports System.IO
Imports System.IO.IsolatedStorage
Imports olampus_ns.ini_reader

Public Class db_importer_5
    ' Set by the conversion steps when they catch an exception; Button2 then says no success.
    Private conv_failed As Boolean

    ''' <summary>
    ''' Single zip object shared by att_saver and coppier: att_saver creates and opens one archive
    ''' on it per image, and coppier adds entries to whichever archive is open at that moment.
    ''' </summary>
    Dim ff As New C1.C1Zip.C1ZipFile
    Dim fs As New IniReader("")

    ''' <summary>
    ''' Copies the chosen name from oo into TextBox1 and warns unless the file exists with a .mdf
    ''' extension; Button2 applies its own stricter check, so this method only informs the user. Any
    ''' exception is swallowed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            oo.ShowDialog()
            TextBox1.Text = oo.FileName

            ' And, unlike AndAlso, evaluates both sides even when the file does not exist;
            ' GetExtension still returns a value for such a path.
            If System.IO.File.Exists(oo.FileName) And System.IO.Path.GetExtension(oo.FileName) = ".mdf" Then
                Return
            Else
                MsgBox("فایل انتخاب شده معتبر نیست", MsgBoxStyle.Information, "")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Member step: the pattern here repeats in the other table methods. It deletes the target
    ''' rows, merges the source table of the same name, forces four columns to fixed group, account
    ''' and status values, and inserts all rows as new.
    ''' </summary>
    Public Sub tables_conv_info_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String

        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            ' table_name is a shared Cyvoro table, so it is emptied first; otherwise rows from an
            ' earlier run would be merged with and inserted alongside the new ones.
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل اطلاعات اعضاء. لطفا صبور باشید ...")
            msg_Label5.Text = "در حال تبدیل اطلاعات اعضاء"
            ' The target rows are deleted before the source is read. If the read or the insert
            ' then throws, the step ends with the target already emptied, and conv_failed is set.
            InfoTableAdapter.DeleteQuery_convert_all()

            ' Jet 4.0 connection string for the chosen file, including its database password
            ' option; the source table is expected to have the same name as the target DataTable.
            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            ' Merge copies the source rows into the typed table by column name. With the default
            ' schema action, source columns the target lacks are added to it rather than dropped.
            table_name.Merge(temp_dt)

            ' Setting total_tb fires total_tb_TextChanged, which sets ProgressBar1.Maximum; each
            ' later percent_tb update moves ProgressBar1.Value through its own handler.
            total_tb.Text = (table_name.Rows.Count).ToString
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).Item("group_code") = 1001
                table_name.Rows(i).Item("group_name") = "حساب قرض الحسنه"
                table_name.Rows(i).Item("st_account") = "حساب باز"
                table_name.Rows(i).Item("status") = "بی حساب"
                percent_tb.Text = (i + 1).ToString
                ' DoEvents keeps the window painting during long loops; Button2 disables the form
                ' first, so clicks cannot start a second run meanwhile.
                Application.DoEvents()
            Next
            ' SetAdded throws on rows that are not Unchanged, so AcceptChanges first turns every
            ' edited row Unchanged; only then can all rows be re-marked.
            table_name.AcceptChanges()

            ' Marking every row Added makes the adapter's Update issue one INSERT per row. For
            ' example, 250 source rows give 250 inserts and the log reports 250.
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            ' GetChanges returns Nothing when the table has no rows, so an empty source table
            ' skips Update and reports "0".
            If table_name.GetChanges IsNot Nothing Then
                number_affect = InfoTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات اعضاء با موفقیت تبدیل شد")
        Catch ex As Exception
            ' The error is shown and the step ends, but Button2 still runs the remaining steps;
            ' the flag only suppresses the final success message.
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Cash-box step: each box gets an opening cash of 0, and its opening-balance date, user name
    ''' and system date come from the major readers called with "olampus".
    ''' </summary>
    Public Sub tables_conv_sandoq_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String

        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل اطلاعات صندوق ها. لطفا صبور باشید ...")
            msg_Label5.Text = "در حال تبدیل اطلاعات صندوق ها"

            SandoqTableAdapter.DeleteQuery_all_convert()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            table_name.Merge(temp_dt)

            total_tb.Text = (table_name.Rows.Count).ToString
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).Item("first_cash") = 0
                table_name.Rows(i).Item("first_mojoodi_date") = major.current_date_read("olampus")
                table_name.Rows(i).Item("user_name") = major.current_user_read("olampus")
                table_name.Rows(i).Item("system_date") = major.current_date_read("olampus")
                ' Format's HH gives a 24-hour clock time such as 14:05:09.
                table_name.Rows(i).Item("system_time") = Format(Now(), "HH:mm:ss")
                percent_tb.Text = (i + 1).ToString()
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                number_affect = SandoqTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات صندوق ها با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Loan-request step: every imported request gets the same fixed paid-status text and is then
    ''' inserted unchanged otherwise.
    ''' </summary>
    Public Sub tables_conv_vam_request_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String

        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل تقاضاهای وام. لطفا صبور باشید ...")

            msg_Label5.Text = "در حال تبدیل تقاضاهای وام"

            Vam_requestTableAdapter.DeleteQuery_convert_all()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            table_name.Merge(temp_dt)

            total_tb.Text = (table_name.Rows.Count).ToString
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).Item("paid_status") = "پرداخت شد"
                percent_tb.Text = (i + 1).ToString()
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                number_affect = Vam_requestTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات تقاضاهای وام با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Expense step: each row gets fixed ledger and type codes and a newly created accounting
    ''' document, whose number is stored in sanad_numm.
    ''' </summary>
    Public Sub tables_conv_hazineh_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String

        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل هزینه ها. لطفا صبور باشید ...")

            msg_Label5.Text = "در حال تبدیل هزینه ها"

            ' Sanad_table rows are cleared only here. Because Button2 runs this step before the
            ' income, installment, deposit/withdrawal and loan steps, the documents those steps
            ' create are not removed; moving the step later would delete them.
            Sanad_tableTableAdapter.DeleteQuery_all_convert()
            HazinehTableAdapter.DeleteQuery_convert_all()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            table_name.Merge(temp_dt)

            ' A Label that is never placed on the form serves only as the carrier for
            ' sanad_creator's output: after "new" then "save", its Text holds the document number.
            Dim sanad_num_lb As New Label
            sanad_num_lb.Name = "test_lb"
            total_tb.Text = (table_name.Rows.Count).ToString
            For i As Integer = 0 To table_name.Rows.Count - 1

                table_name.Rows(i).Item("hazineh_moeen_name") = "متفرقه"
                table_name.Rows(i).Item("hazineh_moeen_code") = 4
                table_name.Rows(i).Item("hazineh_type") = "جاری"
                table_name.Rows(i).Item("hazineh_type_code") = 1

                Call public_objects.sanad_creator(sanad_num_lb, "new", "هزینه", "")
                Call public_objects.sanad_creator(sanad_num_lb, "save", "هزینه", "")
                ' Val reads the leading number of the label text, so text that does not start with
                ' digits stores 0.
                table_name.Rows(i).Item("sanad_numm") = Val(sanad_num_lb.Text)


                percent_tb.Text = (i + 1).ToString()
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                number_affect = HazinehTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات هزینه ها با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Income step: like the expense step but with a different fixed ledger name and code (18), and
    ''' with income as the document description.
    ''' </summary>
    Public Sub tables_conv_income_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String

        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل درآمد ها. لطفا صبور باشید ...")

            msg_Label5.Text = "در حال تبدیل درآمد ها"
            ' Selecting the last entry scrolls the log so the newest message stays visible.
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1

            IncomeTableAdapter.DeleteQuery_convert_all()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            table_name.Merge(temp_dt)

            Dim sanad_num_lb As New Label
            sanad_num_lb.Name = "test_lb"
            total_tb.Text = (table_name.Rows.Count).ToString
            For i As Integer = 0 To table_name.Rows.Count - 1

                table_name.Rows(i).Item("hazineh_moeen_name") = "عمومی"
                table_name.Rows(i).Item("hazineh_moeen_code") = 18
                Call public_objects.sanad_creator(sanad_num_lb, "new", "درآمد", "")
                Call public_objects.sanad_creator(sanad_num_lb, "save", "درآمد", "")

                table_name.Rows(i).Item("sanad_numm") = Val(sanad_num_lb.Text)

                percent_tb.Text = (i + 1).ToString()
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                number_affect = IncomeTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات درآمد ها با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Installment step: creates one cash-installment document per row and rewrites its two date
    ''' columns into slash form.
    ''' </summary>
    Public Sub tables_conv_aqsat_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String

        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل اقساط. لطفا صبور باشید ...")

            msg_Label5.Text = "در حال تبدیل اقساط"
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            AqsatTableAdapter.DeleteQuery_convert_all()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            ' The source system_time column is renamed descc so its values land in the target's
            ' descc column. Merge then uses MissingSchemaAction.Ignore, so source columns the
            ' target lacks are dropped instead of added.
            temp_dt.Columns("system_time").ColumnName = "descc"
            temp_dt.AcceptChanges()
            table_name.Merge(temp_dt, False, MissingSchemaAction.Ignore)

            Dim sanad_num_lb As New Label
            sanad_num_lb.Name = "test_lb"
            total_tb.Text = (table_name.Rows.Count).ToString
            Dim counter_memory As Integer = 0
            For i As Integer = 0 To table_name.Rows.Count - 1
                Call public_objects.sanad_creator(sanad_num_lb, "new", "اقساط نقد", "")
                Call public_objects.sanad_creator(sanad_num_lb, "save", "اقساط نقد", "")

                table_name.Rows(i).Item("sanad_numm") = Val(sanad_num_lb.Text)
                ' dt_compute_to_string turns the cell into text, and Replace switches the
                ' separators, so 12-05-01 becomes 12/05/01.
                table_name.Rows(i).Item("daryaft_date") = major.dt_compute_to_string(table_name.Rows(i).Item("daryaft_date")).Replace("-", "/")
                table_name.Rows(i).Item("saresid_date") = major.dt_compute_to_string(table_name.Rows(i).Item("saresid_date")).Replace("-", "/")
                percent_tb.Text = (i + 1).ToString()
                Application.DoEvents()
                ' Every 1000th row (1000, 2000, …) calls major.memory_reducer. A failure there
                ' only resets the counter and never ends the step.
                Try
                    counter_memory = counter_memory + 1
                    If counter_memory = 1000 Then
                        counter_memory = 0
                        major.memory_reducer()
                    End If
                Catch ex As Exception
                    counter_memory = 0
                End Try
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                number_affect = AqsatTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات اقساط با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Deposit/withdrawal step: renames the amount and time columns to the target names, decides
    ''' each row's operation type, creates a matching cash document, and prefixes the description.
    ''' </summary>
    Public Sub tables_conv_variz_bardasht_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String

        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل واریز و برداشت ها. لطفا صبور باشید ...")

            msg_Label5.Text = "در حال تبدیل واریز و برداشت ها"
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            GivtakeTableAdapter.DeleteQuery_convert_all()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            temp_dt.Columns("variz").ColumnName = "daryaft_sum"
            temp_dt.Columns("bardasht").ColumnName = "pardakht_sum"
            temp_dt.Columns("system_time").ColumnName = "desc"
            temp_dt.AcceptChanges()
            table_name.Merge(temp_dt, False, MissingSchemaAction.Ignore)

            Dim sanad_num_lb As New Label
            sanad_num_lb.Name = "test_lb"
            Dim amaliyat As String
            Dim amal_type As String
            Dim vaz_9jh As String = ""
            total_tb.Text = (table_name.Rows.Count).ToString
            Dim memory_counter As Integer = 0
            For i As Integer = 0 To table_name.Rows.Count - 1
                ' Classification: text containing the deposit word is a deposit, otherwise text
                ' containing the withdrawal word is a withdrawal, so text with both counts as a
                ' deposit. Text exactly equal to the word leaves no note; any longer text is kept
                ' whole as the note.
                amaliyat = major.dt_compute_to_string(table_name.Rows(i).Item("amalkard"))
                amal_type = "نامشخص"
                vaz_9jh = ""
                If amaliyat.Contains("واریز") Then
                    amal_type = "واریز"
                    If amaliyat = "واریز" Then
                        vaz_9jh = ""
                    Else
                        vaz_9jh = amaliyat
                    End If
                ElseIf amaliyat.Contains("برداشت") Then
                    amal_type = "برداشت"
                    If amaliyat = "برداشت" Then
                        vaz_9jh = ""
                    Else
                        vaz_9jh = amaliyat
                    End If
                End If
                ' With neither word present, the amounts decide: a larger deposit amount makes it
                ' a deposit, and anything else, including equal amounts, makes it a withdrawal.
                If amal_type = "نامشخص" Then
                    Dim var_mablaq As Double = major.dt_compute_to_double(table_name.Rows(i).Item("daryaft_sum"))
                    Dim bar_mablaq As Double = major.dt_compute_to_double(table_name.Rows(i).Item("pardakht_sum"))
                    If var_mablaq > bar_mablaq Then
                        amal_type = "واریز"
                    Else
                        amal_type = "برداشت"
                    End If
                End If
                Dim sanad_tozihat As String
                sanad_tozihat = IIf(amal_type = "واریز", "واریز نقدی", "برداشت نقدی")
                Call public_objects.sanad_creator(sanad_num_lb, "new", sanad_tozihat, "")
                Call public_objects.sanad_creator(sanad_num_lb, "save", sanad_tozihat, "")
                table_name.Rows(i).Item("sanad_numm") = Val(sanad_num_lb.Text)
                table_name.Rows(i).Item("amalkard") = amal_type
                ' desc held the old system_time, renamed at merge. For a row whose operation text
                ' is exactly the deposit word and whose time is 10:20:30, desc becomes
                ' "-10:20:30".
                table_name.Rows(i).Item("desc") = vaz_9jh & "-" & major.dt_compute_to_string(table_name.Rows(i).Item("desc"))
                percent_tb.Text = (i + 1).ToString
                table_name.Rows(i).Item("date") = major.dt_compute_to_string(table_name.Rows(i).Item("date")).Replace("-", "/")
                Application.DoEvents()
                Try
                    memory_counter = memory_counter + 1
                    If memory_counter = 1000 Then
                        memory_counter = 0
                        major.memory_reducer()
                    End If
                Catch ex As Exception
                    memory_counter = 0
                End Try
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                number_affect = GivtakeTableAdapter.Update(table_name).ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات واریز و برداشت ها با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Loan step: for each loan it creates a payment document and a deposit-to-account document,
    ''' fills fixed term and fee settings, derives per-installment fee and principal, and builds a
    ''' matching withdrawal row in Cyvoro.givtake for the payout.
    ''' </summary>
    Public Sub tables_conv_vam_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String
        Dim number_affect_givtake As String
        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Dim txt As String
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()
            ' Cyvoro.givtake still holds the rows from the deposit/withdrawal step. Clearing it
            ' leaves only this loop's payout rows, which both the final Update and the per-account
            ' serial count at the Select below depend on.
            Cyvoro.givtake.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل  وام ها. لطفا صبور باشید ...")

            msg_Label5.Text = "در حال تبدیل  وام ها"
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1

            VamTableAdapter.DeleteQuery_convert_all()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  " & table_name.TableName & ".*  FROM " & table_name.TableName, old_path)
            ' Source columns are renamed to the target names before the merge; source columns with
            ' no match are ignored.
            temp_dt.Columns("girandeh_account_num").ColumnName = "customer_account_num"
            temp_dt.Columns("name").ColumnName = "customer_name"
            temp_dt.Columns("date").ColumnName = "datee"
            temp_dt.Columns("mablaq").ColumnName = "vam_mablaq"
            temp_dt.Columns("desc").ColumnName = "descc"
            temp_dt.Columns("karmozd").ColumnName = "karmozd_amount"
            temp_dt.AcceptChanges()
            table_name.Merge(temp_dt, False, MissingSchemaAction.Ignore)


            Dim sanad_num_lb As New Label
            sanad_num_lb.Name = "test_lb"
            total_tb.Text = (table_name.Rows.Count).ToString
            Dim sanad_txt As String
            Dim vam_mablaq As Double
            Dim karmozd_per_qest As Double
            For i As Integer = 0 To table_name.Rows.Count - 1

                sanad_txt = "پرداخت وام"
                Call public_objects.sanad_creator(sanad_num_lb, "new", sanad_txt, "")
                Call public_objects.sanad_creator(sanad_num_lb, "save", sanad_txt, "")
                table_name.Rows(i).Item("sanad_numm") = Val(sanad_num_lb.Text)

                sanad_txt = "واریز وام به حساب"
                Call public_objects.sanad_creator(sanad_num_lb, "new", sanad_txt, "")
                Call public_objects.sanad_creator(sanad_num_lb, "save", sanad_txt, "")
                table_name.Rows(i).Item("sanad_numm_variz") = Val(sanad_num_lb.Text)
                table_name.Rows(i).Item("sarresid_inteval") = "1 ماه"
                table_name.Rows(i).Item("sarresid_inteval_days") = 3
                table_name.Rows(i).Item("karmozd_take_type") = "تقسیم کارمزد روی اقساط"
                table_name.Rows(i).Item("karmozd_take_type_code") = 0
                ' A zero installment count gives a fee of 0 per installment instead of dividing by
                ' zero.
                If major.dt_compute_to_double(table_name.Rows(i).Item("aqsat_tedad")) = 0 Then
                    karmozd_per_qest = 0
                Else
                    ' CLng rounds each value to a whole number, and \ divides without a remainder.
                    ' For example, a fee of 1000 over 3 installments gives 333, and an installment
                    ' of 5000 then leaves 4667 as per_qest_mablaq.
                    karmozd_per_qest = CLng(major.dt_compute_to_double(table_name.Rows(i).Item("karmozd_amount"))) \ CLng(major.dt_compute_to_double(table_name.Rows(i).Item("aqsat_tedad")))
                End If
                vam_mablaq = major.dt_compute_to_double(table_name.Rows(i).Item("aqsat_mablaq")) - karmozd_per_qest
                table_name.Rows(i).Item("per_qest_karmozd") = karmozd_per_qest
                table_name.Rows(i).Item("per_qest_mablaq") = vam_mablaq
                ' The first installment is recorded as the full installment amount, with no
                ' adjustment for the remainder of the division.
                table_name.Rows(i).Item("first_qest_mablaq") = table_name.Rows(i).Item("aqsat_mablaq")
                table_name.Rows(i).Item("vam_status") = "تسویه نشده"
                table_name.Rows(i).Item("varizi_vam_mablaq") = table_name.Rows(i).Item("vam_mablaq")

                table_name.Rows(i).Item("vam_type_code") = 1001
                table_name.Rows(i).Item("vam_type") = "قرض الحسنه"
                table_name.Rows(i).Item("request_number") = 0
                ' Slash-form dates are needed here, and datee is normalized first because it is
                ' the source when first_saresid is empty.
                table_name.Rows(i).Item("datee") = major.dt_compute_to_string(table_name.Rows(i).Item("datee")).Replace("-", "/")
                table_name.Rows(i).Item("first_saresid") = major.dt_compute_to_string(table_name.Rows(i).Item("first_saresid")).Replace("-", "/")
                txt = major.dt_compute_to_string(table_name.Rows(i).Item("first_saresid")).Replace("-", "/")
                ' When the loan has no first due date, one is derived from the loan date through
                ' major.date_adder_persian with arguments 0, 1, 0.
                If txt = "" Then
                    txt = major.dt_compute_to_string(table_name.Rows(i).Item("datee"))
                    table_name.Rows(i).Item("first_saresid") = major.date_adder_persian(txt, 0, 1, 0)
                Else
                    table_name.Rows(i).Item("first_saresid") = txt
                End If
                ' Payout rows are written to the database only after the loop, so this maximum
                ' stays the same on every pass and num = max + 1 + i. With max 500, rows 0 and 2
                ' get 501 and 503; an empty table gives 0, so numbering starts at 1.
                Dim temp_num_givtake As Double = GivtakeTableAdapter.max_num.GetValueOrDefault
                sanad_txt = "برداشت نقدی"
                Call public_objects.sanad_creator(sanad_num_lb, "new", sanad_txt, "")
                Call public_objects.sanad_creator(sanad_num_lb, "save", sanad_txt, "")
                Dim givt_row As DataRow = Cyvoro.givtake.NewRow
                givt_row.Item("num") = temp_num_givtake + 1 + i
                givt_row.Item("sanad_numm") = Val(sanad_num_lb.Text)
                ' account_num goes through dt_compute_to_double, so the Select filter on the
                ' serial line compares numbers, not text.
                givt_row.Item("account_num") = major.dt_compute_to_double(table_name.Rows(i).Item("customer_account_num"))
                givt_row.Item("info") = table_name.Rows(i).Item("customer_name")
                givt_row.Item("date") = table_name.Rows(i).Item("datee")
                givt_row.Item("amalkard") = "برداشت"
                givt_row.Item("give_type") = ""
                ' serial is the highest serial on that account in the database plus one, plus the
                ' rows built earlier in this loop for the same account. An empty account gives 0, so
                ' its first serial is 1.
                givt_row.Item("serial") = GivtakeTableAdapter.serial_max(CInt(major.dt_compute_to_double(table_name.Rows(i).Item("customer_account_num")))).GetValueOrDefault + 1 + Cyvoro.givtake.Select("account_num = " & givt_row.Item("account_num").ToString).Length
                givt_row.Item("user_name") = table_name.Rows(i).Item("user_name")
                givt_row.Item("system_date") = table_name.Rows(i).Item("system_date")
                givt_row.Item("system_time") = table_name.Rows(i).Item("system_time")
                givt_row.Item("sandoq_num") = table_name.Rows(i).Item("sandoq_num")
                givt_row.Item("sandoq_name") = table_name.Rows(i).Item("sandoq_name")
                ' The description records the loan number and the conversion source, so the payout
                ' row can be traced back to its loan.
                givt_row.Item("desc") = "برداشت مبلغ وام بشماره: " & major.dt_compute_to_double(table_name.Rows(i).Item("num")).ToString & " و پرداخت به مشتری- تبدیل شده از نسخه 5 صندوق"
                givt_row.Item("daryaft_sum") = 0
                ' The payout is a pure withdrawal of the deposited loan amount: daryaft_sum is 0
                ' and the balance field is left at 0.
                givt_row.Item("pardakht_sum") = major.dt_compute_to_double(table_name.Rows(i).Item("varizi_vam_mablaq"))
                givt_row.Item("mandeh_hesab") = 0
                Cyvoro.givtake.Rows.Add(givt_row)
                percent_tb.Text = (i + 1).ToString()
                Application.DoEvents()
            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                ' Loans are inserted before their payout rows; the payout rows go through
                ' GivtakeTableAdapter.Update only after the loan Update has returned.
                number_affect = VamTableAdapter.Update(table_name).ToString

                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If
            If Cyvoro.givtake.GetChanges IsNot Nothing Then
                number_affect_givtake = GivtakeTableAdapter.Update(Cyvoro.givtake).ToString

                Cyvoro.givtake.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect_givtake = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات وام ها با موفقیت تبدیل شد")
            ListBox1.Items.Add("تعداد : ( " & number_affect_givtake & " ) عدد اطلاعات برداشت مبلغ وام و پرداخت به مشتری با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Guarantor step: the data is read from the source loan table, keeping only loans whose check
    ''' flag is false and storing one guarantor row per kept loan.
    ''' </summary>
    Public Sub tables_conv_zamen_table(ByVal old_file_path As String, ByVal table_name As DataTable)
        Dim old_path As String
        Dim number_affect As String
        Dim temp_ds As New DataSet
        Dim temp_dt As New DataTable
        Try
            temp_dt.Clear()
            table_name.Clear()
            temp_ds.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل  ضامن ها. لطفا صبور باشید ...")

            msg_Label5.Text = "در حال تبدیل  ضامن ها"
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1

            Vam_zamenTableAdapter.DeleteQuery_all_convert()

            old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
            temp_dt = major.search_engine("SELECT  vam.*  FROM vam", old_path)
100:
            ' Deleting a row and calling AcceptChanges removes it and shifts the later indices.
            ' The GoTo restarts the scan at index 0 with a freshly computed upper bound, so no row
            ' is skipped and no index runs past the end.
            For i As Integer = 0 To temp_dt.Rows.Count - 1
                ' The text is compared with False through VB's string-to-Boolean conversion. Text
                ' that cannot convert throws, which the outer Catch turns into conv_failed.
                If major.dt_compute_to_string(temp_dt.Rows(i).Item("chek_dadeh_ya_na")) = False Then
                    temp_dt.Rows(i).Delete()
                    temp_dt.AcceptChanges()
                    GoTo 100
                End If
            Next
            ' Two source columns are parked in address and emzakonandeh only long enough for the
            ' loop to combine them into address.
            temp_dt.Columns("zamen1").ColumnName = "n_zamen"
            temp_dt.Columns("zamen2").ColumnName = "f_zamen"
            temp_dt.Columns("tasfieh_date").ColumnName = "address"
            temp_dt.Columns("hesab_saheb_name").ColumnName = "emzakonandeh"

            table_name.Merge(temp_dt, False, MissingSchemaAction.Ignore)

            Dim sanad_num_lb As New Label
            sanad_num_lb.Name = "test_lb"
            Dim temp_num_per_id_sanad As Double = Vam_zamenTableAdapter.max_num.GetValueOrDefault

            total_tb.Text = (table_name.Rows.Count).ToString
            ' With constraints removed, rewriting num cannot collide with another row's old num
            ' that has not been renumbered yet; without this, a unique key on num could throw
            ' partway through the loop.
            table_name.Constraints.Clear()
            For i As Integer = 0 To table_name.Rows.Count - 1
                ' The original loan number is kept in id_sanad, and num is renumbered after the
                ' table's current maximum: with max 40, rows get 41, 42, and so on.
                table_name.Rows(i).Item("id_sanad") = table_name.Rows(i).Item("num")
                table_name.Rows(i).Item("num") = temp_num_per_id_sanad + (1 + i)
                table_name.Rows(i).Item("zamen_type") = "غیر عضو"
                ' The settlement date and the check owner's name are joined into one address text,
                ' and emzakonandeh is then emptied.
                table_name.Rows(i).Item("address") = "تاریخ تسویه:" + table_name.Rows(i).Item("address") + " - " + "صاحب حساب چک: " + table_name.Rows(i).Item("emzakonandeh")
                table_name.Rows(i).Item("emzakonandeh") = ""
                percent_tb.Text = (i + 1).ToString()
                Application.DoEvents()

            Next
            table_name.AcceptChanges()
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If table_name.GetChanges IsNot Nothing Then
                number_affect = Vam_zamenTableAdapter.Update(table_name).ToString

                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                number_affect = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & number_affect & " ) عدد اطلاعات ضامن ها با موفقیت تبدیل شد")
        Catch ex As Exception
            conv_failed = True
            major.msg(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Loads the named table from the old file and walks its rows, reading each non-null title
    ''' value into a local and pumping messages on every row.
    ''' </summary>
    Public Function table_readder(ByVal old_file_path As String, ByVal table_name As String, ByVal arch_table_name As String, ByVal arch_table_num As Integer) As Integer
        Dim old_ds As New DataSet
        Dim old_path As String
        Dim old_dt As New DataTable
        old_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & old_file_path & ";Persist Security Info=True;Jet OLEDB:Database Password=244244"
        old_dt = major.search_engine("SELECT  " & table_name & ".*  FROM " & table_name, old_path)
        For i As Integer = 0 To old_dt.Rows.Count - 1
            If IsDBNull(old_dt.Rows(i).Item("title")) = False Then
                Dim txt As String = old_dt.Rows(i).Item("title")

            End If
            Application.DoEvents()
        Next
    End Function
    ''' <summary>
    ''' Signature step: finds the .jpg files beside the selected database and archives each one
    ''' under the customer_info prefix, using the file's name without extension as the customer part
    ''' of the archive name.
    ''' </summary>
    Public Sub signature_convertor()
        ListBox1.Enabled = True

        ListBox1.Items.Add("------------------------------------------------")
        ListBox1.Items.Add("در حال تبدیل  نمونه امضاها. لطفا صبور باشید ...")

        Dim signature_path As String
        ' The folder is derived from TextBox1 by removing the "\base\main.mdf" tail and appending
        ' "\pics\signature\", so a path ending in data\base\main.mdf yields data\pics\signature\.
        signature_path = TextBox1.Text.Replace(IO.Path.DirectorySeparatorChar & "base" & IO.Path.DirectorySeparatorChar & "main.mdf", "") & "\pics\signature\"
        Dim old_sgn_path As String = major.pathh("\data\base\zip_data\")
        Dim file_name As String
        Dim dh As String() = Nothing
        If Directory.Exists(signature_path) Then
            dh = Directory.GetFiles(signature_path, "*.jpg", SearchOption.TopDirectoryOnly)
            If dh Is Nothing Then
                total_tb.Text = 0
            Else
                total_tb.Text = major.dt_compute_to_double(dh.Length)
            End If

            Dim i As Integer = 0
            For Each foundFile As String In dh
                ' The check on the exact ".jpg" extension keeps only files that end in exactly
                ' .jpg, in case the "*.jpg" search pattern matched others as well.
                If System.IO.File.Exists(foundFile) And System.IO.Path.GetExtension(foundFile) = ".jpg" Then

                    file_name = System.IO.Path.GetFileNameWithoutExtension(foundFile)
                    ' An image named 123.jpg becomes the archive customer_info123.zip.
                    Call att_saver(foundFile, "customer_info", file_name)
                End If
                i = i + 1
                percent_tb.Text = i.ToString
                Application.DoEvents()
            Next
        End If
        ' The reported count is every file found, including any the extension check skipped; it is
        ' 0 when the folder does not exist.
        Dim jmm As Integer
        If dh Is Nothing Then
            jmm = 0
        Else
            jmm = dh.Length
        End If
        ListBox1.Items.Add("تعداد : ( " & jmm.ToString & " ) عدد اطلاعات نمونه امضاء ها با موفقیت تبدیل شد")
    End Sub
    ''' <summary>
    ''' Builds one password-protected archive per image under the program's zip_data folder: an
    ''' existing archive of the same name is deleted and recreated, then the image and, if present,
    ''' the program's list.stt are added as entries.
    ''' </summary>
    Public Sub att_saver(ByVal file_name As String, ByVal parent_name As String, ByVal parent_num As String)
        Try

            ' Refresh repaints the form before the file work begins.
            Me.Refresh()
            Dim str_arc As String = major.pathh("\data\base\zip_data\" & parent_name & parent_num & ".zip")

            If File.Exists(str_arc) Then
                File.Delete(str_arc)
            End If
            ff.Create(str_arc)
            ff.Password = "422422"
            ff.CompressionLevel = CType(-1, C1.C1Zip.CompressionLevelEnum)
            ff.Open(str_arc)
            Dim af_nm As String
            If File.Exists(file_name) Then

                ' The entry name ignores the original file name: A.JPG is stored as data\0.jpg.
                af_nm = "data\0" & IO.Path.GetExtension(file_name).ToLower
                Call coppier(file_name, af_nm)
            End If

            file_name = major.pathh("\data\list.stt")
            If File.Exists(file_name) Then

                af_nm = "data\list.stt"
                Call coppier(file_name, af_nm)
            End If

        Catch ex As Exception
            ' An exception shows the message and closes ff, so the next call starts from a closed
            ' archive.
            major.msg("بروز خطا در تبدیل امضاء ها-" & ex.ToString)
            ff.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Adds f_name to the archive open in ff under the entry name pl. A missing file is skipped,
    ''' and an error is shown but not passed back to the caller.
    ''' </summary>
    Public Sub coppier(ByVal f_name As String, ByVal pl As String)
        Try
            If File.Exists(f_name) Then
                ff.Entries.Add(f_name, pl)
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the full conversion after the user confirms a warning that existing data will be
    ''' erased. Only an existing file named exactly main.mdf is accepted.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("اخطار: همه اطلاعاتی که در این برنامه  ثبت کرده اید  هنگام تبدیل پاک خواهد شد.", MsgBoxStyle.OkCancel, "اخطار جدی") = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        ListBox1.Items.Clear()
        Panel3.Show()
        Try

            If File.Exists(oo.FileName) And Path.GetFileName(oo.FileName) = "main.mdf" Then
                deleter()
                ' Disabling the form blocks input while the steps pump messages through DoEvents,
                ' and it is re-enabled on both the success and the exception paths.
                Me.Enabled = False
                ' Maximum 10 matches the ten calls below, each of which adds one to the bar.
                ProgressBar2.Maximum = 10
                ProgressBar2.Value = 0
                ' Reset before the steps, so the success message reflects only this run.
                conv_failed = False
                Call signature_convertor()
                ProgressBar2.Value += 1
                Call tables_conv_info_table(oo.FileName, Cyvoro.info)
                ProgressBar2.Value += 1
                Call tables_conv_sandoq_table(oo.FileName, Cyvoro.sandoq)
                ProgressBar2.Value += 1
                Call tables_conv_vam_request_table(oo.FileName, Cyvoro.vam_request)
                ProgressBar2.Value += 1
                Call tables_conv_hazineh_table(oo.FileName, Cyvoro.hazineh)
                ProgressBar2.Value += 1
                Call tables_conv_income_table(oo.FileName, Cyvoro.income)
                ProgressBar2.Value += 1
                Call tables_conv_aqsat_table(oo.FileName, Cyvoro.aqsat)
                ProgressBar2.Value += 1
                ' The deposit/withdrawal step must run before the loan step, which clears
                ' Cyvoro.givtake and reuses it for the loan payout rows.
                Call tables_conv_variz_bardasht_table(oo.FileName, Cyvoro.givtake)
                ProgressBar2.Value += 1
                Call tables_conv_vam_table(oo.FileName, Cyvoro.vam)
                ProgressBar2.Value += 1
                Call tables_conv_zamen_table(oo.FileName, Cyvoro.vam_zamen)
                ProgressBar2.Value += 1

                Me.Enabled = True
                ' A failed step does not stop the later steps, but it suppresses this message; the
                ' errors were already shown by each step.
                If Not conv_failed Then MsgBox("کاربر گرامی : تبدیل اطلاعات با موفقیت به اتمام رسید", MsgBoxStyle.Information, "")
            Else
                MsgBox("فایل انتخاب شده معتبر نیست", MsgBoxStyle.Information, "")
            End If
        Catch ex As Exception
            Me.Enabled = True
            major.msg(ex.ToString())
        End Try
        ' Scrolls the log to its last line whether the run succeeded, failed or the file was
        ' rejected.
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        Panel3.Hide()

    End Sub

    ''' <summary>
    ''' Val reads the count from the text. Any exception from setting Maximum is swallowed, so the
    ''' progress bar can never interrupt a conversion.
    ''' </summary>
    Private Sub total_tb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles total_tb.TextChanged
        Try
            ProgressBar1.Maximum = Val(total_tb.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' percent_tb counts from 1 up to the total just set, which keeps Value within range; an
    ''' out-of-range value would throw, and that is swallowed here.
    ''' </summary>
    Private Sub percent_tb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles percent_tb.TextChanged
        Try
            ProgressBar1.Value = Val(percent_tb.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the help_cm menu from Button5 through major.button_context_menu.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call major.button_context_menu(Button5, help_cm)
    End Sub

    ''' <summary>
    ''' Plays a tutorial video from the program's help folder through major.movie_player.
    ''' </summary>
    Private Sub روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Click
        Call major.movie_player(major.pathh("\data\help\movie\data\tutorial\1019\p6p_7_9_tools_version5_convertor.wmv"))
    End Sub

    ''' <summary>
    ''' Plays a second tutorial video from the help folder, also through major.movie_player.
    ''' </summary>
    Private Sub روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Click
        Call major.movie_player(major.pathh("\data\help\movie\data\tutorial\1022\p2p_new_convert_notes.wmv"))
    End Sub
End Class
