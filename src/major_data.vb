Namespace public_objects

    ' Database helpers (queries by table, aggregate and filter; the search fill; the change log; the data wipe
    ' before an import) and DataTable/value helpers. Table names, aggregates, column lists and filters come from
    ' the callers as SQL text; values added here go in as parameters.
    Partial Public Module major

        Private Function select_text(ByVal table As String, ByVal cols As String, ByVal where As String) As String
            Dim sql As String = "SELECT " & cols & " FROM " & table
            If where IsNot Nothing AndAlso where.Trim() <> "" Then sql &= " WHERE " & where
            Return sql
        End Function

        ' The rows of sql, with values for its ? parameters in order.
        Friend Function fill_table(ByVal sql As String, ByVal conn As String, ByVal ParamArray values() As Object) As DataTable
            Dim dt As New DataTable
            fill_into(dt, sql, conn, values)
            Return dt
        End Function

        ' Adds the rows of sql to dt (a typed table keeps its columns), with values for its ? parameters in order.
        Private Sub fill_into(ByVal dt As DataTable, ByVal sql As String, ByVal conn As String, ByVal values() As Object)
            Using cn As OdbcConnection = db_connection(conn)
                Using da As New OdbcDataAdapter(sql, cn)
                    For Each v As Object In values
                        da.SelectCommand.Parameters.Add(New OdbcParameter("", If(v, DBNull.Value)))
                    Next
                    da.Fill(dt)
                End Using
            End Using
        End Sub

        ' Runs a statement that gives no rows (INSERT, UPDATE, DELETE), with values for its ? parameters in order.
        Friend Sub run_sql(ByVal sql As String, ByVal conn As String, ByVal ParamArray values() As Object)
            Using cn As OdbcConnection = db_connection(conn)
                cn.Open()
                Using cmd As New OdbcCommand(sql, cn)
                    For Each v As Object In values
                        cmd.Parameters.Add(New OdbcParameter("", If(v, DBNull.Value)))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        ' The rows of SELECT cols FROM table WHERE where.
        Public Function sql_table_return_query(ByVal table As String, ByVal cols As String, ByVal where As String, ByVal conn As String) As DataTable
            Dim dt As DataTable = fill_table(select_text(table, cols, where), conn)
            dt.TableName = table.Trim("["c, "]"c)
            Return dt
        End Function

        ' The value of one aggregate (MAX(num), SUM([x]), COUNT(num) ...); dflt when there is none.
        Public Function sql_agre_query(ByVal table As String, ByVal agre As String, ByVal where As String, ByVal conn As String, ByVal dflt As Object) As Object
            Dim dt As DataTable = fill_table(select_text(table, agre, where), conn)
            If dt.Rows.Count = 0 OrElse dt_compute_to_string(dt.Rows(0)(0)) = "" Then Return dflt
            Return dt.Rows(0)(0)
        End Function

        ' The first row of the query as column name -> value text (every column dflt when no row matches).
        Public Function sql_dic_return_query(ByVal table As String, ByVal cols As String, ByVal where As String, ByVal conn As String, ByVal dflt As Object) As Dictionary(Of String, String)
            Dim dt As DataTable = fill_table(select_text(table, cols, where), conn)
            Dim dic As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each c As DataColumn In dt.Columns
                If dt.Rows.Count > 0 Then
                    dic(c.ColumnName) = dt_compute_to_string(dt.Rows(0)(c))
                Else
                    dic(c.ColumnName) = dt_compute_to_string(dflt)
                End If
            Next
            Return dic
        End Function

        ' The rows of a whole SELECT on the database the connection string names (the importers' old files).
        Public Function search_engine(ByVal sql As String, ByVal conn As String) As DataTable
            Return fill_table(sql, conn)
        End Function

        ' Refills dt from its table with the rows whose column (named by field's text) matches the search text:
        ' text columns begin with it (or hold it, with between checked), number columns equal it.
        Public Sub data_filler(ByVal dt As DataTable, ByVal field As ComboBox, ByVal search_text As Control, ByVal between As CheckBox, ByVal conn As String)
            Dim col As String = field.Text
            Dim sql As String = "SELECT * FROM " & dt.TableName
            Dim value As Object = Nothing
            If dt.Columns.Contains(col) Then
                If dt.Columns(col).DataType Is GetType(String) Then
                    sql &= " WHERE [" & col & "] LIKE ?"
                    value = If(between.Checked, "%", "") & search_text.Text & "%"
                ElseIf dt.Columns(col).DataType Is GetType(Integer) OrElse dt.Columns(col).DataType Is GetType(Double) Then
                    sql &= " WHERE [" & col & "] = ?"
                    value = Val(search_text.Text)
                End If
            End If
            dt.Clear()
            fill_into(dt, sql, conn, If(value Is Nothing, New Object() {}, New Object() {value}))
        End Sub

        ' The largest num of the table (dflt when it has no rows).
        Public Function max_num_calc(ByVal table As String, ByVal where As String, ByVal conn As String, ByVal dflt As Object) As Object
            Return sql_agre_query(table, "MAX(num)", where, conn, dflt)
        End Function

        ' Writes one line to change_log for each row of dt added, edited or deleted and not yet saved: who, when,
        ' which screen, which table, what was done, and the row's key. Called before the TableAdapter's Update.
        Public Sub log_writer(ByVal dt As DataTable, ByVal key_col As String, ByVal key_caption As String, ByVal desc As String, ByVal form_title As String)
            Dim changes As DataTable = dt.GetChanges()
            If changes Is Nothing Then Return
            For Each r As DataRow In changes.Rows
                Dim action As String, key As Object
                Select Case r.RowState
                    Case DataRowState.Added : action = "ثبت" : key = r(key_col)
                    Case DataRowState.Modified : action = "ویرایش" : key = r(key_col)
                    Case Else : action = "حذف" : key = r(key_col, DataRowVersion.Original)
                End Select
                run_sql("INSERT INTO change_log (log_date, log_time, user_name, form_title, table_name, action, key_caption, key_value, [desc]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", My.Settings.mainConnectionString, _
                        current_date_read(soft_title), DateTime.Now.ToString("HH:mm:ss"), current_user_read(soft_title), form_title, dt.TableName, action, key_caption, dt_compute_to_string(key), desc)
            Next
        End Sub

        ' Erases the fund's data before an import: every table of main.mdf but the report definitions and the groups,
        ' cash boxes, loan types and expense headings, which the converted rows name.
        Public Sub deleter()
            For Each t As DataRow In fill_table("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%' AND name NOT IN ('rep_table_list', 'group_register', 'sandoq', 'vam_type', 'hazineh_moeen')", My.Settings.mainConnectionString).Rows
                run_sql("DELETE FROM [" & t(0).ToString & "]", My.Settings.mainConnectionString)
            Next
        End Sub

        ' The service-pack-1 update, asked for by the flag in sp_one.dat (set after a backup is restored). The
        ' database stand-in takes its tables and views from the program's own schema, so a restored file
        ' needs no saved query rewritten: the update is done by clearing the flag.
        Public Sub sp1_access_query_update()
            If form_stt_reader("need_to_sp1", "is_updte_needed", "false", "\sp_one.dat").ToLower() = "true" Then
                form_stt_saver("need_to_sp1", "is_updte_needed", "false", "\sp_one.dat")
            End If
        End Sub

        ' The same update, run before the cash-box trial balance is read.
        Public Sub sp1_sandoq_taraz_updater()
            sp1_access_query_update()
        End Sub

        ' A value as a number: Nothing, DBNull, empty or no number -> 0.
        Public Function dt_compute_to_double(ByVal v As Object) As Double
            If v Is Nothing OrElse IsDBNull(v) Then Return 0
            If TypeOf v Is String OrElse TypeOf v Is Char Then
                Dim n As Double
                If Double.TryParse(v.ToString().Replace(",", "").Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, n) Then Return n
                Return 0
            End If
            Try
                Return Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)
            Catch ex As Exception
                Return 0
            End Try
        End Function

        ' A value as text: Nothing or DBNull -> "".
        Public Function dt_compute_to_string(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return v.ToString()
        End Function

        ' Puts the rows of dt in the order of sort (keeping those that pass filter), in place.
        Public Sub dt_datatable_merger(ByVal dt As DataTable, ByVal sort As String, ByVal filter As String)
            Dim ordered As DataTable = dt_dataview_to_datatable(dt, sort, filter)
            Dim was_saved As Boolean = dt.GetChanges() Is Nothing
            dt.Rows.Clear()
            For Each r As DataRow In ordered.Rows
                Dim values() As Object = r.ItemArray
                For k As Integer = 0 To dt.Columns.Count - 1
                    If dt.Columns(k).Expression <> "" Then values(k) = Nothing
                Next
                dt.Rows.Add(values)
            Next
            If was_saved Then dt.AcceptChanges()
        End Sub

        ' Swaps the values of two columns (debit and credit) in every row; gives the same table back.
        Public Function dt_column_changer(ByVal dt As DataTable, ByVal col_a As String, ByVal col_b As String) As DataTable
            For Each r As DataRow In dt.Rows
                Dim a As Object = r(col_a)
                r(col_a) = r(col_b)
                r(col_b) = a
            Next
            dt.AcceptChanges()
            Return dt
        End Function

        ' A new table with the rows of dt as sort and filter show them.
        Public Function dt_dataview_to_datatable(ByVal dt As DataTable, ByVal sort As String, ByVal filter As String) As DataTable
            Return New DataView(dt, If(filter, ""), If(sort, ""), DataViewRowState.CurrentRows).ToTable()
        End Function

        ' Gives back memory during long imports.
        Public Sub memory_reducer()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
        End Sub

        ' An image as the bytes of a bitmap file.
        Public Function BmpToBytes_MemStream(ByVal img As Image) As Byte()
            Using ms As New IO.MemoryStream()
                img.Save(ms, Imaging.ImageFormat.Bmp)
                Return ms.ToArray()
            End Using
        End Function
    End Module
End Namespace
