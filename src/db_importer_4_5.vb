''' <summary>
''' Copies rows from an older database file into the application's current tables, on a form that
''' logs progress lines in ListBox1. The user picks a path. The conversion button then accepts only
''' a file named main.mdf and runs the bank and info helpers in that order. Each helper builds a Jet
''' OLE DB connection string for the old file, reads one whole table through search_engine and
''' merges it into the DataTable it was given. The bank and info helpers then empty the target with
''' DeleteQuery_all and reinsert every row by marking it Added before the adapter's Update. Each
''' helper catches its own exceptions and re-enables the form; the bank and info helpers also set
''' conv_failed, which the button reads to decide whether to show the completion message.
''' </summary>
Public Class db_importer_4_5

    ' Set by the conversion helpers when they catch an exception.
    Private conv_failed As Boolean

#Region "control"

    ''' <summary>
    ''' Stores the chosen path in TextBox1 and accepts it only when the file exists and its
    ''' extension equals ".mdf". Any exception is swallowed, so a failure leaves the form as it was.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            oo.ShowDialog()
            TextBox1.Text = oo.FileName
            ' And evaluates both sides. GetExtension returns the dot-prefixed extension, so
            ' "C:\old\main.mdf" gives ".mdf". A valid file needs no action here, because the
            ' conversion button checks the path again before using it.
            If System.IO.File.Exists(oo.FileName) And System.IO.Path.GetExtension(oo.FileName) = ".mdf" Then

            Else
                MsgBox("فایل انتخاب شده معتبر نیست", MsgBoxStyle.Information, "")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Replaces the bank rows with the old file's rows: read, merge into table_name, delete all
    ''' stored rows, then insert every merged row through Bank_infoTableAdapter and log the count.
    ''' </summary>
    Public Sub tables_conv_bank_info(ByVal old_file_path As String, ByVal table_name As System.Data.DataTable)
        Dim connectionString As String
        Dim db As New System.Data.DataSet
        Dim dt_temp_fr_swap As New System.Data.DataTable 'temp data table for table brief for merge
        Dim result As String 'the result of inserting record interaction

        Try
            dt_temp_fr_swap.Clear()
            ' Clearing the target first means that after the merge it holds only the old file's
            ' rows, so the logged count reflects the old table alone.
            table_name.Clear()
            db.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل نامه های صادره لطفا صبور باشید ...")

            'connect to the given database
            connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
                                      "Data Source=" + old_file_path + ";Persist Security Info=True;" + _
                                      "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
            ' DeleteQuery_all runs only after the old rows are read and merged, so a failed read
            ' leaves the current rows in place.
            dt_temp_fr_swap = public_objects.major.search_engine("SELECT  " + table_name.TableName + ".*  FROM " + table_name.TableName, connectionString)


            'Begin to Update records
            table_name.Merge(dt_temp_fr_swap)

            'first clear the bank_info
            Bank_infoTableAdapter.DeleteQuery_all()
            ' Every row is marked Added so that Update issues an INSERT for it. The stored table
            ' was just emptied by DeleteQuery_all, so this reloads it with exactly the merged
            ' rows. DoEvents keeps the form responsive during long loops.
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next

            ' GetChanges returns Nothing when no row is pending, which happens when the old table
            ' was empty. In that case no Update runs and the count is logged as 0.
            If Not table_name.GetChanges() Is Nothing Then
                ' Update returns the number of rows it wrote, and that becomes the logged count.
                ' AcceptChanges then marks the rows Unchanged, so a later Update does not insert
                ' them again.
                Dim c As Integer = Bank_infoTableAdapter.Update(table_name)
                result = c.ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                result = "0"
            End If

            ListBox1.Items.Add("تعداد : ( " & result & " ) عدد نام بانک با موفقیت تبدیل شد")

        Catch ex As Exception
            ' Tells Button2_Click to skip the completion message. The form is re-enabled here
            ' because the caller disabled it before calling.
            conv_failed = True
            public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")
            Me.Enabled = True
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the info rows the same way as the bank helper, but first fills statuss on each row
    ''' from its alarm_result value.
    ''' </summary>
    Public Sub tables_conv_info_table(ByVal old_file_path As String, ByVal table_name As System.Data.DataTable)
        Dim connectionString As String
        Dim db As New System.Data.DataSet
        Dim dt_temp_fr_swap As New System.Data.DataTable 'temp data table for table brief for merge
        Dim result As String 'the result of inserting record interaction

        Try
            dt_temp_fr_swap.Clear()
            table_name.Clear()
            db.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل نامه های وارده لطفا صبور باشید ...")

            'connect to the given database
            connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
                                      "Data Source=" + old_file_path + ";Persist Security Info=True;" + _
                                      "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
            dt_temp_fr_swap = public_objects.major.search_engine("SELECT  " + table_name.TableName + ".*  FROM " + table_name.TableName, connectionString)

            'Begin to Update records
            table_name.Merge(dt_temp_fr_swap)
            'first clear the info
            InfoTableAdapter.DeleteQuery_all()
            Dim alarm_result As String

            ' A null alarm_result counts as "yes". A row with DBNull or "yes" gets the first
            ' status text; any other value, for example "no", gets the second.
            For i As Integer = 0 To table_name.Rows.Count - 1
                If Not IsDBNull(table_name.Rows(i)("alarm_result")) Then
                    alarm_result = table_name.Rows(i)("alarm_result")
                Else
                    alarm_result = "yes"
                End If
                If alarm_result = "yes" Then
                    table_name.Rows(i)("statuss") = "پاس شد"

                Else
                    table_name.Rows(i)("statuss") = "در جریان وصول"
                End If

                Application.DoEvents()
            Next
            ' AcceptChanges turns every row edited above from Modified to Unchanged, which
            ' SetAdded needs; SetAdded throws on rows in any other state.
            table_name.AcceptChanges()

            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            ' Here the logged count is the number of pending rows taken before Update, rather than
            ' Update's return value as in the bank helper.
            If Not table_name.GetChanges Is Nothing Then
                Dim i_n As Integer = table_name.GetChanges().Rows.Count
                result = i_n.ToString
                InfoTableAdapter.Update(table_name)
                table_name.AcceptChanges()
                Application.DoEvents()

            Else
                result = "0"
            End If


            ListBox1.Items.Add("تعداد : ( " & result & " ) عدد چک صادر شده با موفقیت تبدیل شد")


        Catch ex As Exception
            ' Same reporting path as the bank helper, so a failure here also suppresses the
            ' completion message.
            conv_failed = True
            public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")
            Me.Enabled = True

            public_objects.major.msg(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same read, merge and mark-Added steps, but always queries the table erjaat,
    ''' whatever table_name is called. It logs the number of rows it marked, and after AcceptChanges
    ''' those rows stay in table_name.
    ''' </summary>
    Public Sub tables_conv_erjaat(ByVal old_file_path As String, ByVal table_name As System.Data.DataTable)
        Dim connectionString As String
        Dim db As New System.Data.DataSet
        Dim dt_temp_fr_swap As New System.Data.DataTable 'temp data table for table brief for merge
        Dim result As String 'the result of inserting record interaction

        Try
            dt_temp_fr_swap.Clear()
            table_name.Clear()
            db.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل ارجاعات لطفا صبور باشید ...")

            'connect to the given database
            connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
                                      "Data Source=" + old_file_path + ";Persist Security Info=True;" + _
                                      "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
            dt_temp_fr_swap = public_objects.major.search_engine("SELECT  erjaat.*  FROM erjaat", connectionString)


            'Begin to Update records
            table_name.Merge(dt_temp_fr_swap)
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If Not table_name.GetChanges() Is Nothing Then
                Dim i_n As Integer = table_name.GetChanges().Rows.Count
                result = i_n.ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                result = "0"
            End If
            Try
            Catch ex As Exception

            End Try


            ListBox1.Items.Add("تعداد : ( " & result & " ) عدد ارجاعات با موفقیت تبدیل شد")

            ' Selecting the last item scrolls ListBox1 so the newest line stays visible.
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        Catch ex As Exception
            ' This catch does not change conv_failed.
            public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")
            Me.Enabled = True

            public_objects.major.msg(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Same steps as the erjaat helper, reading the fixed table templete into table_name and
    ''' logging how many rows were marked Added.
    ''' </summary>
    Public Sub tables_conv_templete(ByVal old_file_path As String, ByVal table_name As System.Data.DataTable)
        Dim connectionString As String
        Dim db As New System.Data.DataSet
        Dim dt_temp_fr_swap As New System.Data.DataTable 'temp data table for table brief for merge
        Dim result As String 'the result of inserting record interaction

        Try
            dt_temp_fr_swap.Clear()
            table_name.Clear()
            db.Clear()
            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل الگوی نامه ها لطفا صبور باشید ...")

            'connect to the given database
            connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
                                      "Data Source=" + old_file_path + ";Persist Security Info=True;" + _
                                      "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
            dt_temp_fr_swap = public_objects.major.search_engine("SELECT  templete.*  FROM templete", connectionString)


            'Begin to Update records
            table_name.Merge(dt_temp_fr_swap)
            For i As Integer = 0 To table_name.Rows.Count - 1
                table_name.Rows(i).SetAdded()
                Application.DoEvents()
            Next
            If Not table_name.GetChanges() Is Nothing Then
                Dim i_n As Integer = table_name.GetChanges().Rows.Count
                result = i_n.ToString
                table_name.AcceptChanges()
                Application.DoEvents()
            Else
                result = "0"
            End If
            ListBox1.Items.Add("تعداد : ( " & result & " ) عدد الگوی نامه ها با موفقیت تبدیل شد")

            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")
            Me.Enabled = True

            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Reads every row of the named table from the old file and takes each row's title, using a
    ''' fixed text when title is null. There is no Try here, so a failed read or a missing title
    ''' column goes up to the caller.
    ''' </summary>
    Function table_readder(ByVal old_file_path As String, ByVal table_name As String, ByVal arch_table_name As String, ByVal arch_table_num As Integer) As Integer
        Dim connectionString As String
        Dim db As New System.Data.DataSet
        Dim dt_temp As New System.Data.DataTable
        Dim title As String

        connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
                           "Data Source=" + old_file_path + ";Persist Security Info=True;" + _
                           "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        dt_temp = public_objects.major.search_engine("SELECT  " + table_name + ".*  FROM " + table_name, connectionString)
        ' The loop runs zero times when the table is empty.
        For i As Integer = 0 To dt_temp.Rows.Count - 1
            If Not IsDBNull(dt_temp.Rows(i)("title")) Then
                title = dt_temp.Rows(i)("title")
            Else
                title = "تعریف نشده"
            End If


            Application.DoEvents()
        Next
    End Function

    ''' <summary>
    ''' Reads the archive lookup tables in a fixed order. Several source tables, for example
    ''' ar_group and signature, are read more than once with different labels and numbers. One
    ''' exception from any read jumps to the catch and skips the remaining reads and the final log
    ''' line.
    ''' </summary>
    Public Sub tables_conv_arch(ByVal old_file_path As String)
        Dim dt_temp_fr_swap As New System.Data.DataTable 'temp data table for table brief for merge

        Try
            dt_temp_fr_swap.Clear()

            ListBox1.Items.Add("------------------------------------------------")
            ListBox1.Items.Add("در حال تبدیل نامه های وارده لطفا صبور باشید ...")

            Me.table_readder(old_file_path, "ar_send_reciver", "فرستنده", 11)
            Me.table_readder(old_file_path, "ar_sending_ways", "نحوه ارسال", 16)
            Me.table_readder(old_file_path, "ar_recive", "گیرنده", 12)
            Me.table_readder(old_file_path, "ar_group", "طبقه بندی", 14)
            Me.table_readder(old_file_path, "ar_arjahiat", "ارجهیت", 15)
            Me.table_readder(old_file_path, "ar_subject", "موضوع", 17)

            Me.table_readder(old_file_path, "ar_arjahiat", "ارجهیت", 5)
            Me.table_readder(old_file_path, "ar_group", "طبقه بندی", 4)
            Me.table_readder(old_file_path, "ar_send_reciver", "فرستنده", 1)
            Me.table_readder(old_file_path, "ar_recive", "گیرنده", 2)
            Me.table_readder(old_file_path, "ar_sending_ways", "نحوه ارسال", 6)
            Me.table_readder(old_file_path, "ar_personal", "اقدام کننده", 7)
            Me.table_readder(old_file_path, "signature", "امضاء کننده", 8)
            Me.table_readder(old_file_path, "signature", "پاراف کننده", 9)
            Me.table_readder(old_file_path, "ar_subject", "موضوع", 10)

            ' The 15 is fixed text that matches the fifteen calls above, not a counted result.
            ListBox1.Items.Add("تعداد : ( 15 ) عدد آرشیو اطلاعات با موفقیت تبدیل شد")

        Catch ex As Exception
            public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")
            Me.Enabled = True

            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the conversion. The list is cleared first so that only this run's lines are shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox1.Items.Clear()
        Try
            ' This is stricter than Button1's check: the file name must be exactly main.mdf. The
            ' path is taken again from oo.FileName, not from TextBox1.
            If System.IO.File.Exists(oo.FileName) And System.IO.Path.GetFileName(oo.FileName) = "main.mdf" Then
                Me.Enabled = False

                ' Every exit from this method calls show_hide_progress again with 2, so the state
                ' set here does not outlive the run.
                public_objects.major.show_hide_progress(1, "در حال تبدیل اطلاعات")

                ' Each helper catches and reports its own exceptions. If one fails, this method
                ' still runs the next helper but skips the completion message.
                conv_failed = False
                ' Bank rows are converted first, then info rows. Each helper clears and reloads
                ' only its own target table, so one failing does not stop the other from running.
                tables_conv_bank_info(oo.FileName, Cyvoro2.bank_info)
                ' A failing helper re-enables the form, so it is disabled again for the next one.
                Me.Enabled = False
                tables_conv_info_table(oo.FileName, Cyvoro2.info)

                ' The form is re-enabled here whether or not a helper failed. conv_failed alone
                ' decides whether the success message appears.
                public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")
                Me.Enabled = True
                If Not conv_failed Then MsgBox("کاربر گرامی : تبدیل اطلاعات با موفقیت به اتمام رسید", MsgBoxStyle.Information, "")

            Else
                ' The progress state is reset even though this path never set it, so the form is
                ' left in the same state as after a run.
                public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")

                MsgBox("فایل انتخاب شده معتبر نیست", MsgBoxStyle.Information, "")
            End If
        Catch ex As Exception
            ' Reached only when code outside the helpers throws, since each helper catches its own
            ' exceptions.
            Me.Enabled = True
            public_objects.major.show_hide_progress(2, "در حال تبدیل اطلاعات")

            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

#End Region

End Class
