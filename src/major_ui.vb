Namespace public_objects

    ' What the screens share for messages, progress, the new/edit/delete/save/cancel buttons,
    ' key handling, combos and pictures.
    Partial Public Module major

        ' The chart's print page as the program keeps it (setting.ini, section chart: landscape, margins l r t b in
        ' hundredths of an inch); the chart keeps its own page when none is kept.
        Public Sub chart_sett_loader(ByVal chart As Dundas.Charting.WinControl.Chart)
            Dim page As System.Drawing.Printing.PageSettings = chart.Printing.PrintDocument.DefaultPageSettings
            Dim ini As olampus_ns.ini_reader.IniReader = setting_ini()
            Dim l As String = ini.Read("chart", "landscape", "")
            If l <> "" Then page.Landscape = (l.ToLower() = "true")
            Dim m() As String = ini.Read("chart", "margins", "").Split(" "c)
            If m.Length = 4 Then page.Margins = New System.Drawing.Printing.Margins(CInt(Val(m(0))), CInt(Val(m(1))), CInt(Val(m(2))), CInt(Val(m(3))))
        End Sub

        ' The open main window (the MDI container), if any.
        Private Function ui_main() As main
            For Each f As Form In Application.OpenForms
                If TypeOf f Is main Then Return DirectCast(f, main)
            Next
            Return Nothing
        End Function

        ' mode 1 shows the "please wait" panel of main with text, mode 2 hides it.
        Public Sub show_hide_progress(ByVal mode As Integer, Optional ByVal text As String = "")
            Dim m As main = ui_main()
            If m Is Nothing Then Exit Sub
            If mode = 1 Then
                m.msg_Label1.Text = IIf(text = "", "لطفا صبر کنید...", text)
                m.msg_panelPanel3.Left = (m.ClientSize.Width - m.msg_panelPanel3.Width) \ 2
                m.msg_panelPanel3.Top = (m.ClientSize.Height - m.msg_panelPanel3.Height) \ 2
                m.msg_panelPanel3.Show()
                m.msg_panelPanel3.BringToFront()
                m.msg_panelPanel3.Refresh()
            Else
                m.msg_panelPanel3.Hide()
            End If
        End Sub

        Public Sub msg(ByVal text As String)
            MessageBox.Show(text, soft_title, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading Or MessageBoxOptions.RightAlign)
        End Sub

        Public Sub err_msg(ByVal ex As Exception)
            msg(ex.ToString)
        End Sub

        ' Opens a help video with the system's player; the videos are not shipped, so a missing one is said.
        Public Sub movie_player(ByVal path As String)
            If IO.File.Exists(path) Then
                Process.Start(path)
            Else
                MessageBox.Show("فیلم آموزشی مورد نظر یافت نشد:" & vbNewLine & path, soft_title, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading Or MessageBoxOptions.RightAlign)
            End If
        End Sub

        ' Sets the text of a field; when the field is bound to the record being written (new or in edit), the value
        ' goes into the record at once (Mono's EndEdit does not take it from a label or an untouched box).
        Friend Sub bound_text_set(ByVal field As Object, ByVal text As String)
            field.Text = text
            Dim c As Control = TryCast(field, Control)
            If c Is Nothing Then Exit Sub
            For Each b As Binding In c.DataBindings
                If b.PropertyName = "Text" Then ui_push(b)
            Next
        End Sub

        ' The field's value goes into the record under it when that record is being written (new or in edit).
        Private Sub ui_push(ByVal b As Binding)
            If b.BindingManagerBase Is Nothing Then Exit Sub
            Dim rv As DataRowView = Nothing
            Try
                rv = TryCast(b.BindingManagerBase.Current, DataRowView)
            Catch ex As IndexOutOfRangeException
            End Try
            If rv IsNot Nothing AndAlso (rv.IsNew OrElse rv.IsEdit) Then b.WriteValue()
        End Sub

        ' A Button, a ToolStripItem or any control: all have Enabled.
        Private Sub ui_enable(ByVal o As Object, ByVal take_part As Boolean, ByVal value As Boolean)
            If o Is Nothing OrElse Not take_part Then Exit Sub
            o.Enabled = value
        End Sub

        ' "new_edit": a record is being written - new, edit and delete off, save and cancel on, the fields' panel on,
        ' the navigator and the grid off (the position stays). "save_cancel": the reverse. A False flag leaves its
        ' object as it is.
        Public Sub butt_show_hide(ByVal new_b As Object, ByVal v1 As Boolean, ByVal edit_b As Object, ByVal v2 As Boolean, _
                                  ByVal delete_b As Object, ByVal v3 As Boolean, ByVal save_b As Object, ByVal v4 As Boolean, _
                                  ByVal cancel_b As Object, ByVal v5 As Boolean, ByVal panel As Object, ByVal v6 As Boolean, _
                                  ByVal mode As String, Optional ByVal nav As Object = Nothing, Optional ByVal grid As Object = Nothing)
            Dim writing As Boolean = (mode = "new_edit")
            ui_enable(new_b, v1, Not writing)
            ui_enable(edit_b, v2, Not writing)
            ui_enable(delete_b, v3, Not writing)
            ui_enable(save_b, v4, writing)
            ui_enable(cancel_b, v5, writing)
            ui_enable(panel, v6, writing)
            ui_enable(nav, True, Not writing)
            ui_enable(grid, True, Not writing)
            Dim f As Form = If(TypeOf panel Is Control, DirectCast(panel, Control).FindForm(), Nothing)
            ui_push_mode(If(f IsNot Nothing, f, panel), writing)
        End Sub

        ' Mono's EndEdit does not take into the record what a field shows (.NET's does): while a record is being
        ' written, each change of a bound field of the form goes into it at once, as bound_text_set does.
        Private ReadOnly ui_pushing As New Dictionary(Of Binding, EventHandler)
        ' Mono's bindings also write what they show into the record shown (when it is shown, when a field is left): while
        ' no record is written they write nothing, and get their own mode back for writing.
        Private ReadOnly ui_browsing As New Dictionary(Of Binding, DataSourceUpdateMode)

        Private Sub ui_push_mode(ByVal c As Object, ByVal writing As Boolean)
            Dim ctl As Control = TryCast(c, Control)
            If ctl Is Nothing Then Exit Sub
            For Each b As Binding In ctl.DataBindings
                If writing AndAlso ui_browsing.ContainsKey(b) Then b.DataSourceUpdateMode = ui_browsing(b) : ui_browsing.Remove(b)
                If Not writing AndAlso Not ui_browsing.ContainsKey(b) Then ui_browsing(b) = b.DataSourceUpdateMode : b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                Dim p As ComponentModel.PropertyDescriptor = ComponentModel.TypeDescriptor.GetProperties(ctl)(b.PropertyName)
                If p Is Nothing Then Continue For
                If writing AndAlso Not ui_pushing.ContainsKey(b) AndAlso b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation Then
                    Dim bb As Binding = b
                    ui_pushing(b) = Sub(s, e) ui_push(bb)
                    p.AddValueChanged(ctl, ui_pushing(b))
                    ' Mono's drop-down list raises no TextChanged when an item is chosen.
                    If TypeOf ctl Is ComboBox Then AddHandler DirectCast(ctl, ComboBox).SelectedIndexChanged, ui_pushing(b)
                    ' Nor does it leave the item of the record before when the box comes to show an empty value: it stands on
                    ' no item then, so that choosing that item is a change.
                    If TypeOf ctl Is ComboBox AndAlso ctl.Text = "" Then combobox_reset(ctl, -1)
                    If TypeOf ctl Is MaskedTextBox AndAlso b.PropertyName = "Text" AndAlso ui_mask_bindings.Add(b) Then AddHandler b.Parse, AddressOf ui_mask_parse
                ElseIf Not writing AndAlso ui_pushing.ContainsKey(b) Then
                    p.RemoveValueChanged(ctl, ui_pushing(b))
                    If TypeOf ctl Is ComboBox Then RemoveHandler DirectCast(ctl, ComboBox).SelectedIndexChanged, ui_pushing(b)
                    ui_pushing.Remove(b)
                End If
            Next
            For Each child As Control In ctl.Controls
                ui_push_mode(child, writing)
            Next
        End Sub

        Private ReadOnly ui_mask_bindings As New HashSet(Of Binding)

        ' Mono's MaskedTextBox.Text keeps the prompt and the literals whatever its TextMaskFormat says ("12_ روز" for
        ' "000 روز"): the record gets the text .NET gives, and a number column the number.
        Private Sub ui_mask_parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
            Dim m As MaskedTextBox = TryCast(DirectCast(sender, Binding).Control, MaskedTextBox)
            If m Is Nothing Then Exit Sub
            Dim f As MaskFormat = m.TextMaskFormat
            Dim text As String = m.MaskedTextProvider.ToString(f = MaskFormat.IncludePrompt OrElse f = MaskFormat.IncludePromptAndLiterals, _
                                                               f = MaskFormat.IncludeLiterals OrElse f = MaskFormat.IncludePromptAndLiterals).Trim()
            If e.DesiredType Is GetType(Integer) OrElse e.DesiredType Is GetType(Double) Then
                e.Value = IIf(text = "", DBNull.Value, Convert.ChangeType(Val(text), e.DesiredType))
            Else
                e.Value = text
            End If
        End Sub

        ' The same for the cheque-module forms, where one button may stand for two (new/edit, save/cancel).
        Public Sub butt_show_hide_uni(ByVal new_b As Object, ByVal v1 As Boolean, ByVal edit_b As Object, ByVal v2 As Boolean, _
                                      ByVal delete_b As Object, ByVal v3 As Boolean, ByVal save_b As Object, ByVal v4 As Boolean, _
                                      ByVal cancel_b As Object, ByVal v5 As Boolean, ByVal panel As Object, ByVal v6 As Boolean, _
                                      ByVal mode As String, Optional ByVal nav As Object = Nothing, Optional ByVal grid As Object = Nothing)
            butt_show_hide(new_b, v1, edit_b, v2, delete_b, v3, save_b, v4, cancel_b, v5, panel, v6, mode, nav, grid)
        End Sub

        ' A new record: the binding source opens for writing (AllowNew, which the save code reads), a row is added
        ' and gets the next number - the largest so far plus one, or first_num when that is larger.
        Public Sub newbutt(ByVal bs As BindingSource, ByVal dt As DataTable, ByVal num_ctl As Object, ByVal max_num As Object, ByVal first_num As Integer)
            Dim nxt As Double = dt_compute_to_double(max_num) + 1
            If nxt < first_num Then nxt = first_num
            bs.AllowNew = True
            Dim added As Object = bs.AddNew()
            Dim rv As DataRowView = TryCast(added, DataRowView)
            ' A field that can't show an empty value (a NumericUpDown's Value) keeps what it shows and the new record takes
            ' it, as .NET's EndEdit would; Mono's binding throws on the empty value when the record becomes current.
            For Each b As Binding In bs.CurrencyManager.Bindings
                Dim p As ComponentModel.PropertyDescriptor = ComponentModel.TypeDescriptor.GetProperties(b.Control)(b.PropertyName)
                If rv IsNot Nothing AndAlso p.PropertyType.IsValueType AndAlso IsDBNull(rv(b.BindingMemberInfo.BindingField)) Then rv(b.BindingMemberInfo.BindingField) = p.GetValue(b.Control)
            Next
            ' Mono's BindingSource may leave the position on the old record: the new one (last) becomes current.
            If bs.Current IsNot added Then bs.Position = bs.Count - 1
            If rv IsNot Nothing AndAlso rv.Row.Table.Columns.Contains("num") AndAlso Not rv.Row.Table.Columns("num").ReadOnly Then rv("num") = nxt
            If num_ctl IsNot Nothing Then bound_text_set(num_ctl, nxt.ToString)
        End Sub

        ' Edit the current record: the binding source opens for writing; cancelbutt brings the old values back.
        Public Sub editbutt(ByVal bs As BindingSource, ByVal dt As DataTable)
            bs.AllowNew = True
            Dim rv As DataRowView = TryCast(bs.Current, DataRowView)
            If rv IsNot Nothing Then rv.BeginEdit()
        End Sub

        ' Delete the current record; the deletion waits for save, which sees Tag "del" on the delete button.
        Public Sub deletebutt(ByVal bs As BindingSource, ByVal dt As DataTable, ByVal delete_b As Object)
            bs.AllowNew = True
            If bs.Count > 0 Then bs.RemoveCurrent()
            delete_b.Tag = "del"
        End Sub

        Public Sub deletebutt_uni(ByVal bs As BindingSource, ByVal dt As DataTable, ByVal delete_b As Object)
            deletebutt(bs, dt, delete_b)
        End Sub

        ' Drop what was typed, added or deleted since the last save.
        Public Sub cancelbutt(ByVal bs As BindingSource, ByVal dt As DataTable)
            bs.CancelEdit()
            dt.RejectChanges()
            bs.AllowNew = False
            bs.ResetBindings(False)
        End Sub

        ' The user, the date and the time of the record being written.
        Public Sub user_info(ByVal user_lbl As Object, ByVal date_lbl As Object, ByVal time_lbl As Object, ByVal key As String)
            bound_text_set(user_lbl, current_user_read(key))
            bound_text_set(date_lbl, current_date_read(key))
            bound_text_set(time_lbl, Date.Now.ToString("HH:mm:ss"))
        End Sub

        Private Function ui_colours(ByVal c As Control) As Boolean
            Return TypeOf c Is TextBoxBase OrElse TypeOf c Is ComboBox OrElse TypeOf c Is NumericUpDown OrElse TypeOf c Is DateTimePicker
        End Function

        ' Enter moves to the next field of container (tab order); the field left gets normal, the one entered focused.
        Public Sub foco(ByVal e As KeyEventArgs, ByVal container As Control, ByVal active As Control, ByVal normal As Color, ByVal focused As Color)
            If e.KeyCode <> Keys.Enter Then Exit Sub
            If active Is Nothing OrElse container Is Nothing Then Exit Sub
            Do While TypeOf active Is ContainerControl AndAlso DirectCast(active, ContainerControl).ActiveControl IsNot Nothing
                active = DirectCast(active, ContainerControl).ActiveControl
            Loop
            If TypeOf active Is Button Then Exit Sub
            If ui_colours(active) Then active.BackColor = normal
            If container.SelectNextControl(active, True, True, True, True) Then
                Dim f As Form = container.FindForm()
                Dim now_at As Control = If(f IsNot Nothing, f.ActiveControl, Nothing)
                If now_at IsNot Nothing AndAlso ui_colours(now_at) Then now_at.BackColor = focused
            End If
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub

        Public Sub button_context_menu(ByVal btn As Control, ByVal cms As ContextMenuStrip)
            cms.Show(btn, New Point(0, btn.Height))
        End Sub

        Private ReadOnly ui_grab As New Dictionary(Of Control, Point)

        ' From a MouseMove handler: with the left button held, ctl follows the mouse, keeping the point it was taken at.
        Public Sub MouseDragging(ByVal e As MouseEventArgs, ByVal ctl As Control)
            If e.Button = MouseButtons.Left AndAlso ui_grab.ContainsKey(ctl) Then
                Dim g As Point = ui_grab(ctl)
                ctl.Location = New Point(ctl.Left + e.X - g.X, ctl.Top + e.Y - g.Y)
            Else
                ui_grab(ctl) = e.Location
            End If
        End Sub

        ' The search combos: captions of dt's columns in one, their names (in the same order) in the other.
        Public Sub search_combo_loader(ByVal dt As DataTable, ByVal caption_cb As ComboBox, ByVal name_cb As ComboBox)
            caption_cb.Items.Clear()
            name_cb.Items.Clear()
            For Each c As DataColumn In dt.Columns
                caption_cb.Items.Add(c.Caption)
                name_cb.Items.Add(c.ColumnName)
            Next
        End Sub

        Private ReadOnly ui_button_text As New Dictionary(Of Control, String)

        ' mode 0: the button is busy - off, with text on it; mode 1: as it was.
        Public Sub show_hide_object_progress(ByVal mode As Integer, ByVal btn As Control, ByVal text As String)
            If mode = 0 Then
                If Not ui_button_text.ContainsKey(btn) Then ui_button_text(btn) = btn.Text
                btn.Enabled = False
                btn.Text = text
                btn.Refresh()
            Else
                If ui_button_text.ContainsKey(btn) Then
                    btn.Text = ui_button_text(btn)
                    ui_button_text.Remove(btn)
                End If
                btn.Enabled = True
            End If
        End Sub

        ' The current cash box into its name and code boxes; when none is chosen, picker (current_sandoq) is opened.
        Public Sub sandoq_info(ByVal name_ctl As Object, ByVal code_ctl As Object, ByVal picker As Object)
            If Val(sandoq_num_read(soft_title)) = 0 AndAlso picker IsNot Nothing Then picker.ShowDialog()
            bound_text_set(name_ctl, sandoq_name_read(soft_title))
            bound_text_set(code_ctl, sandoq_num_read(soft_title))
        End Sub

        ' The controls of container (all depths) bound to a column, by column name.
        Private Function ui_bound(ByVal container As Control) As Dictionary(Of String, Control)
            Dim found As New Dictionary(Of String, Control)(StringComparer.OrdinalIgnoreCase)
            For Each c As Control In container.Controls
                For Each b As Binding In c.DataBindings
                    Dim col As String = b.BindingMemberInfo.BindingField
                    If col <> "" AndAlso Not found.ContainsKey(col) Then found(col) = c
                Next
                For Each kv In ui_bound(c)
                    If Not found.ContainsKey(kv.Key) Then found(kv.Key) = kv.Value
                Next
            Next
            Return found
        End Function

        ' The required columns of dt under key, as validator_main saves them (data\validator.ini: [key] column=True).
        Private Function ui_required(ByVal dt As DataTable, ByVal key As String) As List(Of DataColumn)
            Dim ini As New olampus_ns.ini_reader.IniReader(pathh("\data\validator.ini"))
            Dim req As New List(Of DataColumn)
            For Each c As DataColumn In dt.Columns
                If ini.Read(key, c.ColumnName, "False").Trim().ToLower() = "true" Then req.Add(c)
            Next
            Return req
        End Function

        ' A red star beside each field that the rules under key make required.
        Public Sub alarm_star_adder(ByVal container As Control, ByVal dt As DataTable, ByVal key As String)
            Dim bound As Dictionary(Of String, Control) = ui_bound(container)
            For Each c As DataColumn In ui_required(dt, key)
                If Not bound.ContainsKey(c.ColumnName) Then Continue For
                Dim field As Control = bound(c.ColumnName)
                Dim holder As Control = field.Parent
                Dim star_name As String = "alarm_star_" & field.Name
                If holder.Controls.ContainsKey(star_name) Then Continue For
                Dim star As New Label With {.Name = star_name, .Text = "*", .ForeColor = Color.Red, .AutoSize = True, .BackColor = Color.Transparent}
                star.Location = New Point(field.Left - 12, field.Top)
                holder.Controls.Add(star)
                star.BringToFront()
            Next
        End Sub

        Private Function ui_empty(ByVal field As Control) As Boolean
            Dim p = field.GetType().GetProperty("Value")
            If p IsNot Nothing AndAlso Not TypeOf field Is DateTimePicker Then
                Dim v As Object = p.GetValue(field, Nothing)
                If v Is Nothing OrElse IsDBNull(v) OrElse v.ToString.Trim() = "" Then Return True
            End If
            If TypeOf field Is MaskedTextBox Then Return Not DirectCast(field, MaskedTextBox).MaskFull AndAlso DirectCast(field, MaskedTextBox).Text.Trim("/"c, " "c) = ""
            Return field.Text.Trim() = ""
        End Function

        ' False, with the list of fields left empty, when a field that the rules under key make required is empty.
        Public Function validator(ByVal container As Control, ByVal dt As DataTable, ByVal key As String) As Boolean
            Dim bound As Dictionary(Of String, Control) = ui_bound(container)
            Dim missing As New List(Of String)
            For Each c As DataColumn In ui_required(dt, key)
                If bound.ContainsKey(c.ColumnName) AndAlso ui_empty(bound(c.ColumnName)) Then missing.Add(c.Caption)
            Next
            If missing.Count = 0 Then Return True
            MessageBox.Show("کاربر گرامی: این موارد باید وارد شوند:" & vbNewLine & String.Join(vbNewLine, missing.ToArray()), soft_title, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading Or MessageBoxOptions.RightAlign)
            Return False
        End Function

        ' The box chooses item index. Mono keeps a drop-down list on the item of the record before, and choosing the
        ' same index again raises no change: from no item, the choice changes (as under .NET), so the record being
        ' written gets it.
        Public Sub combobox_reset(ByVal cb As ComboBox, ByVal index As Integer)
            cb.SelectedIndex = -1
            cb.SelectedIndex = index
        End Sub

        ' A picture from a file, read into memory so that the file stays free (lock_file True keeps it open instead);
        ' Nothing when the file is missing.
        Public Function pic_loader(ByVal path As String, ByVal lock_file As Boolean) As Bitmap
            If Not IO.File.Exists(path) Then Return Nothing
            If lock_file Then Return New Bitmap(path)
            Using s As New IO.MemoryStream(IO.File.ReadAllBytes(path))
                Using img As Image = Image.FromStream(s)
                    Return New Bitmap(img)
                End Using
            End Using
        End Function

        ' From a KeyPress handler: only digits (and editing keys) go in.
        Public Sub numeric_text_box(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
        End Sub

        ' The keyboard's input language: Persian for the program (key), or the one named ("FA", "EN").
        Public Sub lang_changer(ByVal key As String)
            lang_changer_selectable("FA")
        End Sub

        Public Sub lang_changer_selectable(ByVal lang As String)
            Try
                For Each il As InputLanguage In InputLanguage.InstalledInputLanguages
                    If il.Culture.TwoLetterISOLanguageName.ToLower() = lang.ToLower() Then
                        InputLanguage.CurrentInputLanguage = il
                        Exit Sub
                    End If
                Next
            Catch ex As Exception
                ' No input languages here (no keyboard layouts): the typing stays as it is.
            End Try
        End Sub

        ' A customer's contact fields into the phone book (data\tel_book.ini, section = the customer's number).
        Public Sub tel_updater(ByVal num As Control, ByVal f_name As Control, ByVal l_name As Control, ByVal tel As Control, ByVal c5 As Control, _
                               ByVal mobile As Control, ByVal p_code As Control, ByVal email As Control, ByVal add As Control)
            Dim ini As New olampus_ns.ini_reader.IniReader(pathh("\data\tel_book.ini"))
            Dim section As String = num.Text.Trim()
            If section = "" Then Exit Sub
            ini.Write(section, "f_name", f_name.Text)
            ini.Write(section, "l_name", l_name.Text)
            ini.Write(section, "tel", tel.Text)
            ini.Write(section, "tel2", c5.Text)
            ini.Write(section, "mobile", mobile.Text)
            ini.Write(section, "p_code", p_code.Text)
            ini.Write(section, "email", email.Text)
            ini.Write(section, "add", add.Text)
        End Sub

        ' The combos' items as combo_item_saver_form saves them (data\base\combo_info.mdf: [form] <combo>_item_count,
        ' <combo>_item_<k>); a combo with nothing saved keeps its items.
        Public Sub combo_loader_uniy(ByVal combo_name As String, ByVal form_name As String, ByVal cb As ComboBox)
            Dim ini As New olampus_ns.ini_reader.IniReader(pathh("\data\base\combo_info.mdf"))
            Dim n As Integer = CInt(Val(ini.Read(form_name, combo_name & "_item_count", "-1")))
            If n < 0 Then Exit Sub
            cb.Items.Clear()
            For k As Integer = 0 To n - 1
                cb.Items.Add(ini.Read(form_name, combo_name & "_item_" & k.ToString, ""))
            Next
        End Sub

        Public Sub read_combo_items(ByVal container As Control, ByVal form_name As String)
            For Each c As Control In container.Controls
                If TypeOf c Is ComboBox Then combo_loader_uniy(c.Name, form_name, DirectCast(c, ComboBox))
                If c.HasChildren Then read_combo_items(c, form_name)
            Next
        End Sub
    End Module
End Namespace
