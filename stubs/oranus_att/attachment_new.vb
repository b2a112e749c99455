' Replacement for oranus_att.attachment_new of the maker's attachment library (can't be had): the dialog that attaches
' files to a record, lists, opens and removes them. Its Tag has 5 '@'-separated fields: 0 table ("customer_info"),
' 1 record (the account number), 2 permission flag and feature code ("True6"/"False6"), 3 caption (" -عضو آقای / خانم :
' <last name>"), 4 section ("customer_section"). The files are kept in the record's archive (see public_objects.vb),
' each under the title the user gives it. A flag "False..." means the edition doesn't allow it: the
' files list and open, adding and removing are refused.

Namespace oranus_att
    Public Class attachment_new
        Inherits Form

        Public table_name As String = ""
        Public record As String = ""
        Public change_allowed As Boolean = False

        Public caption_label As New Label
        Public files_list As New ListView
        Public title_box As New TextBox
        Public add_button As New Button
        Public open_button As New Button
        Public remove_button As New Button
        Public close_button As New Button

        Public Sub New()
            Text = "ضمیمه ها"
            RightToLeft = RightToLeft.Yes
            RightToLeftLayout = True
            StartPosition = FormStartPosition.CenterParent
            Size = New Size(560, 420)
            caption_label.Dock = DockStyle.Top
            caption_label.Height = 28
            caption_label.TextAlign = ContentAlignment.MiddleCenter
            files_list.Dock = DockStyle.Fill
            files_list.View = View.Details
            files_list.FullRowSelect = True
            files_list.MultiSelect = False
            files_list.Columns.Add("عنوان", 260)
            files_list.Columns.Add("اندازه (کیلوبایت)", 110)
            files_list.Columns.Add("تاریخ", 130)
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40}
            Dim title_label As New Label With {.Text = "عنوان:", .AutoSize = True, .Margin = New Padding(3, 10, 3, 3)}
            title_box.Width = 150
            title_box.Margin = New Padding(3, 7, 3, 3)
            add_button.Text = "افزودن"
            open_button.Text = "باز کردن"
            remove_button.Text = "حذف"
            close_button.Text = "بستن"
            close_button.DialogResult = DialogResult.Cancel
            bar.Controls.AddRange(New Control() {title_label, title_box, add_button, open_button, remove_button, close_button})
            Controls.Add(files_list)
            Controls.Add(caption_label)
            Controls.Add(bar)
            CancelButton = close_button
            AddHandler add_button.Click, AddressOf add_button_Click
            AddHandler open_button.Click, AddressOf open_button_Click
            AddHandler remove_button.Click, AddressOf remove_button_Click
            AddHandler files_list.DoubleClick, AddressOf open_button_Click
        End Sub

        Private Sub attachment_new_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            Dim f As String() = olampus_ns.tag_fields(Tag)
            table_name = olampus_ns.tag_field(f, 0)
            record = olampus_ns.tag_field(f, 1)
            change_allowed = olampus_ns.tag_field(f, 2).StartsWith("True", StringComparison.OrdinalIgnoreCase)
            caption_label.Text = olampus_ns.tag_field(f, 3).Trim()
            Text = "ضمیمه ها " & caption_label.Text
            list_files()
        End Sub

        ' Fills the list with the record's files, each as its title and extension (the item's Tag holds its entry).
        Public Sub list_files()
            files_list.Items.Clear()
            If table_name = "" OrElse record = "" Then Return
            For Each a As String() In attachments(table_name, record)
                Dim item As New ListViewItem(a(1) & IO.Path.GetExtension(a(0)))
                item.SubItems.Add(a(2))
                item.SubItems.Add(a(3))
                item.Tag = a(0)
                files_list.Items.Add(item)
            Next
        End Sub

        Private Function refused() As Boolean
            If change_allowed AndAlso table_name <> "" AndAlso record <> "" Then Return False
            MessageBox.Show("کاربر گرامی: این امکان در این نسخه از برنامه وجود ندارد", Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
            Return True
        End Function

        ' Puts the file into the record's archive as the first free number under the title (the file's own name if the
        ' title is empty) and lists it. Returns its entry.
        Public Function add_file(ByVal source As String, ByVal title As String) As String
            If refused() Then Return Nothing
            Dim name As String = safe_name(title)
            If name = "" Then name = IO.Path.GetFileNameWithoutExtension(source)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(archive(table_name, record)))
            Dim entry As String
            Using z As New Ionic.Zip.ZipFile(archive(table_name, record))
                Dim used As New List(Of String)(z.EntryFileNames.Select(Function(e) IO.Path.GetFileNameWithoutExtension(e)))
                Dim n As Integer = 0
                While used.Contains(n.ToString())
                    n += 1
                End While
                entry = "data/" & n & IO.Path.GetExtension(source).ToLower()
                z.Password = zip_password
                z.AddEntry(entry, IO.File.ReadAllBytes(source))
                Dim t As Dictionary(Of String, String) = titles(z)
                t(n.ToString()) = name
                saved(z, t)
            End Using
            list_files()
            Return entry
        End Function

        ' Takes the attachment's entry and its title out of the record's archive and lists the rest.
        Public Sub remove_file(ByVal entry As String)
            If refused() Then Return
            Using z As New Ionic.Zip.ZipFile(archive(table_name, record))
                Dim t As Dictionary(Of String, String) = titles(z)
                t.Remove(IO.Path.GetFileNameWithoutExtension(entry))
                z.RemoveEntry(entry)
                saved(z, t)
            End Using
            list_files()
        End Sub

        ' Writes the titles t as the archive's list.stt and saves the archive.
        Private Sub saved(ByVal z As Ionic.Zip.ZipFile, ByVal t As Dictionary(Of String, String))
            If z(list_entry) IsNot Nothing Then z.RemoveEntry(list_entry)
            z.Password = zip_password
            z.AddEntry(list_entry, System.Text.Encoding.UTF8.GetBytes(String.Join(vbCrLf, t.Select(Function(p) p.Key & "=" & p.Value))))
            z.Save()
        End Sub

        Private Function selected_file() As String
            If files_list.SelectedItems.Count = 0 Then
                MessageBox.Show("کاربر گرامی: ضمیمه ای انتخاب نشده است", Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
                Return Nothing
            End If
            Return CStr(files_list.SelectedItems(0).Tag)
        End Function

        Private Sub add_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            If refused() Then Return
            Using d As New OpenFileDialog With {.Title = "انتخاب فایل ضمیمه"}
                If d.ShowDialog(Me) <> DialogResult.OK Then Return
                add_file(d.FileName, title_box.Text)
                title_box.Clear()
            End Using
        End Sub

        Private Sub open_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim f As String = selected_file()
            If f Is Nothing Then Return
            Try
                Process.Start(temp_copy(table_name, record, f, safe_name(files_list.SelectedItems(0).Text)))
            Catch ex As Exception
                MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
            End Try
        End Sub

        Private Sub remove_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim f As String = selected_file()
            If f Is Nothing OrElse refused() Then Return
            If MessageBox.Show("ضمیمه «" & files_list.SelectedItems(0).Text & "» حذف شود؟", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading) = DialogResult.Yes Then remove_file(f)
        End Sub
    End Class
End Namespace
