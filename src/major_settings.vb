Namespace public_objects

    ' Settings (data\setting.ini), grid layouts (data\grid_layout\<key>.stt), the cross-form temporary store (in
    ' memory) and the hand-off of data to printing. The key argument the callers pass (soft_title, "olampus",
    ' even a form) names the program; the program has one set of settings, so the stores do not split by it.
    Partial Public Module major

        Friend Function setting_ini() As olampus_ns.ini_reader.IniReader
            Return New olampus_ns.ini_reader.IniReader(pathh("\data\setting.ini"))
        End Function

        ' Numbered slots of a settings set ("olampus", "ch_v2010"): section = set, key = slot number.
        Public Sub sett_writer2_all(ByVal index As Integer, ByVal value As Object, ByVal sett As String)
            setting_ini().Write(sett, index.ToString(), dt_compute_to_string(value))
        End Sub

        Public Function sett_reader2_all(ByVal index As Integer, ByVal sett As String) As String
            Return setting_ini().Read(sett, index.ToString(), "")
        End Function

        ' The older reader of the cheque-print settings: its values 1, 2, 3 are slots 2, 3, 4 of "ch_v2010".
        Public Function sett_reader(ByVal index As Integer) As String
            Return sett_reader2_all(index + 1, "ch_v2010")
        End Function

        ' Column order, width and visibility of a grid, per form (key), in data\grid_layout\<key>.stt.
        Private Function grid_ini(ByVal key As String) As olampus_ns.ini_reader.IniReader
            Return New olampus_ns.ini_reader.IniReader(pathh("\data\grid_layout\" & key & ".stt"))
        End Function

        ' Binds the grid to the table through bs (columns made from the table, headed by its captions) and puts
        ' back the layout saved for key.
        Public Sub grid_sett_loader(ByVal grid As DataGridView, ByVal key As String, ByVal dt As DataTable, ByVal with_layout As Boolean, ByVal bs As BindingSource)
            grid.AutoGenerateColumns = True
            If bs IsNot Nothing Then grid.DataSource = bs Else grid.DataSource = dt
            For Each c As DataGridViewColumn In grid.Columns
                If c.DataPropertyName <> "" AndAlso dt.Columns.Contains(c.DataPropertyName) Then c.HeaderText = dt.Columns(c.DataPropertyName).Caption
            Next
            If Not with_layout Then Return
            Dim ini As olampus_ns.ini_reader.IniReader = grid_ini(key)
            Dim order As New List(Of KeyValuePair(Of Integer, DataGridViewColumn))
            For Each c As DataGridViewColumn In grid.Columns
                Dim w As String = ini.Read(key, c.Name & "_width", "")
                If w <> "" Then c.Width = CInt(Val(w))
                Dim v As String = ini.Read(key, c.Name & "_visible", "")
                If v <> "" Then c.Visible = (v.ToLower() = "true")
                Dim i As String = ini.Read(key, c.Name & "_index", "")
                If i <> "" Then order.Add(New KeyValuePair(Of Integer, DataGridViewColumn)(CInt(Val(i)), c))
            Next
            Dim own As New Dictionary(Of DataGridViewColumn, Integer)
            For Each c As DataGridViewColumn In grid.Columns
                If c.DataPropertyName = "" Then own(c) = c.Index
            Next
            ' The saved order is put back by moving the columns themselves (Mono's grid shows columns in their
            ' collection order and keeps DisplayIndex equal to it).
            For Each p As KeyValuePair(Of Integer, DataGridViewColumn) In order.OrderBy(Function(x) x.Key)
                If p.Key >= 0 AndAlso p.Key < grid.Columns.Count AndAlso p.Value.Index <> p.Key Then
                    grid.Columns.Remove(p.Value)
                    grid.Columns.Insert(p.Key, p.Value)
                End If
            Next
            ' The designer's own columns (no data, the details buttons) go back to their place: the screens know them by index.
            For Each p As KeyValuePair(Of DataGridViewColumn, Integer) In own.OrderBy(Function(x) x.Value)
                If p.Key.Index <> p.Value AndAlso p.Value < grid.Columns.Count Then
                    grid.Columns.Remove(p.Key)
                    grid.Columns.Insert(p.Value, p.Key)
                End If
            Next
            For Each c As DataGridViewColumn In grid.Columns
                c.DisplayIndex = c.Index
            Next
        End Sub

        Public Sub grid_sett_saver(ByVal grid As DataGridView, ByVal key As String)
            Dim ini As olampus_ns.ini_reader.IniReader = grid_ini(key)
            For Each c As DataGridViewColumn In grid.Columns
                ini.Write(key, c.Name & "_index", c.DisplayIndex.ToString())
                ini.Write(key, c.Name & "_width", c.Width.ToString())
                ini.Write(key, c.Name & "_visible", c.Visible.ToString())
            Next
        End Sub

        ' The fund's name and address, as the settings dialog (olampus_ns.setting) saves them.
        Public Function company_name_read(ByVal key As String) As String
            Return setting_ini().Read("olampus", "company_name", "")
        End Function

        Public Function company_add_read(ByVal key As String) As String
            Return setting_ini().Read("olampus", "company_add", "")
        End Function

        ' The user working the program: the one set in the settings, else the one logged in to the computer.
        Public Function current_user_read(ByVal key As String) As String
            Return setting_ini().Read("olampus", "user_name", Environment.UserName)
        End Function

        ' The cheque template chosen for printing (saver.pic_loader's key).
        Public Function selected_check_read(ByVal key As String) As String
            Return setting_ini().Read("olampus", "selected_check", "")
        End Function

        ' The default cash box (current_sandoq saves it; the money screens check against it).
        Public Sub sandoq_num_write(ByVal num As Object, ByVal key As Object)
            setting_ini().Write("olampus", "sandoq_num", dt_compute_to_string(num))
        End Sub

        Public Function sandoq_num_read(ByVal key As Object) As String
            Return setting_ini().Read("olampus", "sandoq_num", "")
        End Function

        Public Sub sandoq_name_write(ByVal name As String, ByVal key As Object)
            setting_ini().Write("olampus", "sandoq_name", name)
        End Sub

        Public Function sandoq_name_read(ByVal key As Object) As String
            Return setting_ini().Read("olampus", "sandoq_name", "")
        End Function

        ' Backups: default_path "True" keeps them under the program's back_up\ folder, else under backup_path.
        Public Function default_path_read(ByVal key As String) As String
            Return setting_ini().Read("olampus", "default_path", "True")
        End Function

        Public Function backup_path_read(ByVal key As String) As String
            Dim p As String = setting_ini().Read("olampus", "backup_path", pathh("\"))
            If Not p.EndsWith("\") AndAlso Not p.EndsWith("/") Then p &= "\"
            Return p
        End Function

        ' The cross-form temporary store: values one screen hands to the next, kept while the program runs.
        Private ReadOnly temp_store As New Dictionary(Of String, Object)

        Private Function temp_read(ByVal slot As String, ByVal dflt As Object) As Object
            If temp_store.ContainsKey(slot) Then Return temp_store(slot)
            Return dflt
        End Function

        Public Sub selected_object_write(ByVal name As String, ByVal key As String)
            temp_store("selected_object") = name
        End Sub

        Public Function selected_object_read(ByVal key As String) As String
            Return temp_read("selected_object", "")
        End Function

        Public Sub temp_int_write(ByVal value As Object, ByVal key As String)
            temp_store("temp_int") = dt_compute_to_string(value)
        End Sub

        Public Function temp_int_read(ByVal key As String) As String
            Return temp_read("temp_int", "")
        End Function

        ' The chosen account number; -1 while none was chosen.
        Public Sub temp_integer_write(ByVal value As Object, ByVal key As String)
            temp_store("temp_integer") = dt_compute_to_double(value)
        End Sub

        Public Function temp_integer_read(ByVal key As String) As Double
            Return temp_read("temp_integer", -1.0)
        End Function

        ' An account balance (a missing balance is 0).
        Public Sub temp_integer2_write(ByVal value As Object, ByVal key As String)
            temp_store("temp_integer2") = dt_compute_to_double(value)
        End Sub

        Public Function temp_integer2_read(ByVal key As String) As Object
            Return temp_read("temp_integer2", 0.0)
        End Function

        Public Sub temp_string_write(ByVal value As String, ByVal key As String)
            temp_store("temp_string") = value
        End Sub

        Public Function temp_string_read(ByVal key As String) As String
            Return temp_read("temp_string", "")
        End Function

        Public Sub temp_string1_write(ByVal value As String, ByVal key As String)
            temp_store("temp_string1") = value
        End Sub

        Public Function temp_string1_read(ByVal key As String) As String
            Return temp_read("temp_string1", "")
        End Function

        ' The print hand-off: the table (with its schema) to data\print\<table_name>.xml, where print_select
        ' reads it.
        Public Sub grid_print_data_to_xml(ByVal ds As Object, ByVal table_name As String)
            Dim t As DataTable
            If TypeOf ds Is DataSet Then t = DirectCast(ds, DataSet).Tables(table_name) Else t = DirectCast(ds, DataTable)
            ' A typed table writes its DataSet's namespace, which Mono's DataTable.ReadXml then refuses: the copy has none.
            t = t.Copy()
            t.Namespace = ""
            Dim folder As String = pathh("\data\print")
            IO.Directory.CreateDirectory(folder)
            t.WriteXml(IO.Path.Combine(folder, table_name & ".xml"), XmlWriteMode.WriteSchema)
        End Sub

        ' A report of the rows of ds (the layout file rpt is not shipped): a window with its title and rows,
        ' which prints them.
        Public Sub repload_simple(ByVal rpt As String, ByVal ds As DataSet, ByVal n As Integer)
            Dim lines As New List(Of String)
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .RightToLeft = RightToLeft.Yes}
            For Each t As DataTable In ds.Tables
                If t.Rows.Count = 0 Then Continue For
                If grid.DataSource Is Nothing Then grid.DataSource = t
                Dim head As New List(Of String)
                For Each c As DataColumn In t.Columns
                    head.Add(c.Caption)
                Next
                lines.Add(String.Join("  |  ", head))
                For Each r As DataRow In t.Rows
                    lines.Add(String.Join("  |  ", r.ItemArray.Select(Function(v) dt_compute_to_string(v))))
                Next
            Next
            print_window(IO.Path.GetFileNameWithoutExtension(rpt), lines, grid)
        End Sub

        ' A letter (or envelope) for a cheque's receiver: name, address, phone and text.
        Public Sub print_letter_sub(ByVal name As String, ByVal address As String, ByVal tel As String, ByVal desc As String)
            Dim lines As New List(Of String) From {company_name_read(soft_title), "", "گیرنده: " & name, "نشانی: " & address, "تلفن: " & tel, "", desc}
            Dim box As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .RightToLeft = RightToLeft.Yes, .Text = String.Join(vbCrLf, lines)}
            print_window("نامه", lines, box)
        End Sub

        ' Prints lines under a title, page by page.
        Friend Sub print_lines(ByVal title As String, ByVal lines As List(Of String))
            Dim doc As New PrintDocument With {.DocumentName = title}
            Dim at As Integer = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          Dim fnt As New Font("Tahoma", 10)
                                          Dim fmt As New StringFormat(StringFormatFlags.DirectionRightToLeft)
                                          Dim y As Single = e.MarginBounds.Top
                                          If at = 0 Then
                                              e.Graphics.DrawString(title, New Font("Tahoma", 14, FontStyle.Bold), Brushes.Black, e.MarginBounds.Right, y, fmt)
                                              y += 40
                                          End If
                                          While at < lines.Count AndAlso y + fnt.Height < e.MarginBounds.Bottom
                                              e.Graphics.DrawString(lines(at), fnt, Brushes.Black, e.MarginBounds.Right, y, fmt)
                                              y += fnt.Height + 4
                                              at += 1
                                          End While
                                          e.HasMorePages = at < lines.Count
                                      End Sub
            Try
                doc.Print()
            Catch ex As Exception
                MsgBox("چاپ انجام نشد: " & ex.Message, MsgBoxStyle.Information, "")
            End Try
        End Sub

        ' Shows view under a title with a print button that prints lines, page by page.
        Private Sub print_window(ByVal title As String, ByVal lines As List(Of String), ByVal view As Control)
            Dim f As New Form With {.Text = title, .RightToLeft = RightToLeft.Yes, .Width = 800, .Height = 600, .StartPosition = FormStartPosition.CenterScreen}
            Dim print_button As New Button With {.Text = "چاپ", .Dock = DockStyle.Bottom}
            AddHandler print_button.Click, Sub() print_lines(title, lines)
            f.Controls.Add(view)
            f.Controls.Add(print_button)
            f.ShowDialog()
        End Sub
    End Module
End Namespace
