' Replacement for olampus_ns.print_select of the maker's library (can't be had): the dialog that shows and prints the
' rows of a grid. Callers set only its Tag, '@'-separated: 0 table name, 1 filter, 2 connection string, 3 title, 4 "p",
' 5 permission flag and feature code ("True37", "False37"; one caller puts the code in a field 6 of its own),
' 6-8 three header lines, 9 "True", 10 sort ("ASC,num"); Tags of 6, 7, 9 and 11 fields occur. It reads the rows that
' major.grid_print_data_to_xml wrote to <program folder>/data/print/<table>.xml, shows the title, the header lines and
' the rows sorted as field 10 says, and prints them: a preview of a PrintDocument that draws the title, the header
' lines and the rows as a table. A flag "False..." means the edition doesn't allow it: the rows show, printing is
' refused. Fields 1, 2, 4 and 9 are passed over (the rows come from the file, not the database).

Namespace olampus_ns
    Public Class print_select
        Inherits Form

        ' What the Tag and the file gave (set on Load); the grid and the printed pages show exactly these.
        Public table_name As String = ""
        Public title As String = ""
        Public header_lines As New List(Of String)
        Public sort As String = ""
        Public print_allowed As Boolean = False
        Public feature_code As String = ""
        Public rows As New DataView(New DataTable())

        Public title_label As New Label
        Public header_label As New Label
        Public grid As New DataGridView
        Public print_button As New Button
        Public close_button As New Button
        Public WithEvents document As New PrintDocument

        Private next_row As Integer
        Private page_no As Integer

        Public Sub New()
            Text = "چاپ"
            RightToLeft = RightToLeft.Yes
            RightToLeftLayout = True
            StartPosition = FormStartPosition.CenterParent
            Size = New Size(820, 560)
            title_label.Dock = DockStyle.Top
            title_label.Height = 32
            title_label.TextAlign = ContentAlignment.MiddleCenter
            title_label.Font = New Font(Font.FontFamily, 12, FontStyle.Bold)
            header_label.Dock = DockStyle.Top
            header_label.AutoSize = False
            header_label.Height = 0
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40}
            print_button.Text = "چاپ"
            close_button.Text = "بستن"
            close_button.DialogResult = DialogResult.Cancel
            buttons.Controls.Add(print_button)
            buttons.Controls.Add(close_button)
            Controls.Add(grid)
            Controls.Add(header_label)
            Controls.Add(title_label)
            Controls.Add(buttons)
            CancelButton = close_button
            AddHandler print_button.Click, AddressOf print_button_Click
        End Sub

        Private Sub print_select_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            read_tag()
            Text = title
            title_label.Text = title
            header_label.Text = String.Join(vbNewLine, header_lines.ToArray())
            header_label.Height = header_lines.Count * (Font.Height + 4)
            grid.DataSource = rows
            For Each c As DataColumn In rows.Table.Columns
                If c.DataType Is GetType(Double) AndAlso grid.Columns.Contains(c.ColumnName) Then grid.Columns(c.ColumnName).DefaultCellStyle.Format = "#,0.##"
            Next
            grid.AutoResizeColumns()
        End Sub

        ' Splits the Tag and reads the rows written for its table, sorted as field 10 says.
        Public Sub read_tag()
            Dim f As String() = tag_fields(Tag)
            table_name = tag_field(f, 0)
            title = tag_field(f, 3).Trim()
            Dim flag As String = tag_field(f, 5)
            print_allowed = flag.StartsWith("True", StringComparison.OrdinalIgnoreCase)
            If print_allowed Then
                feature_code = flag.Substring(4)
            ElseIf flag.StartsWith("False", StringComparison.OrdinalIgnoreCase) Then
                feature_code = flag.Substring(5)
            Else
                feature_code = flag
            End If
            Dim first_header As Integer = 6
            If f.Length = 7 AndAlso feature_code = "" Then
                feature_code = f(6)
                first_header = 7
            End If
            header_lines.Clear()
            For i As Integer = first_header To 8
                If tag_field(f, i).Trim() <> "" Then header_lines.Add(tag_field(f, i).Trim())
            Next

            Dim table As New DataTable()
            Dim file As String = data_path("print", table_name & ".xml")
            If table_name <> "" AndAlso IO.File.Exists(file) Then table.ReadXml(file)
            rows = New DataView(table)
            sort = ""
            Dim s As String() = tag_field(f, 10).Split(","c)
            If s.Length = 2 AndAlso table.Columns.Contains(s(1).Trim()) Then
                Dim direction As String = If(s(0).Trim().ToUpper() = "DESC", "DESC", "ASC")
                sort = "[" & s(1).Trim() & "] " & direction
            End If
            rows.Sort = sort
        End Sub

        ' The cells of the rows as they are printed, in the order they are printed.
        Public Function print_rows() As List(Of String())
            Dim all As New List(Of String())
            For Each r As DataRowView In rows
                Dim cells(rows.Table.Columns.Count - 1) As String
                For c As Integer = 0 To cells.Length - 1
                    cells(c) = cell_text(r(c))
                Next
                all.Add(cells)
            Next
            Return all
        End Function

        Private Shared Function cell_text(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return String.Format("{0:#,0.##}", v)
            Return v.ToString()
        End Function

        Private Sub print_button_Click(ByVal sender As Object, ByVal e As EventArgs)
            If Not print_allowed Then
                MessageBox.Show("کاربر گرامی: چاپ در این نسخه از برنامه امکان پذیر نیست", title, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
                Return
            End If
            If rows.Count = 0 Then
                MessageBox.Show("کاربر گرامی : اطلاعاتی برای چاپ وجود ندارد", title, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
                Return
            End If
            If Not document.PrinterSettings.IsValid Then
                MessageBox.Show("کاربر گرامی: چاپگری نصب نشده است", title, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading)
                Return
            End If
            document.DocumentName = title
            document.DefaultPageSettings.Landscape = rows.Table.Columns.Count > 7
            Using preview As New PrintPreviewDialog()
                preview.Document = document
                preview.ShowDialog(Me)
            End Using
        End Sub

        Private Sub document_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles document.BeginPrint
            next_row = 0
            page_no = 0
        End Sub

        Private Sub document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles document.PrintPage
            e.HasMorePages = draw_page(e.Graphics, e.MarginBounds)
        End Sub

        ' Draws the next page within bounds: the title and header lines on the first page, then the table head and as
        ' many rows as fit. True while rows are left for another page.
        Public Function draw_page(ByVal g As Graphics, ByVal bounds As Rectangle) As Boolean
            If page_no = 0 Then next_row = 0
            page_no += 1
            Dim all As List(Of String()) = print_rows()
            Dim captions As New List(Of String)
            For Each c As DataColumn In rows.Table.Columns
                captions.Add(c.Caption)
            Next
            Using big As New Font(Font.FontFamily, 14, FontStyle.Bold), body As New Font(Font.FontFamily, 9), bold As New Font(Font.FontFamily, 9, FontStyle.Bold)
                Dim y As Single = bounds.Top
                Dim center As New StringFormat With {.Alignment = StringAlignment.Center}
                Dim rtl As New StringFormat(StringFormatFlags.DirectionRightToLeft)
                If page_no = 1 Then
                    g.DrawString(title, big, Brushes.Black, New RectangleF(bounds.Left, y, bounds.Width, big.GetHeight(g) + 4), center)
                    y += big.GetHeight(g) + 10
                    For Each line As String In header_lines
                        g.DrawString(line, body, Brushes.Black, New RectangleF(bounds.Left, y, bounds.Width, body.GetHeight(g) + 2), rtl)
                        y += body.GetHeight(g) + 2
                    Next
                    y += 8
                End If
                If captions.Count = 0 Then Return False
                Dim widths As Single() = column_widths(g, body, captions, all, bounds.Width)
                Dim row_h As Single = body.GetHeight(g) + 6
                draw_row(g, captions.ToArray(), widths, bounds.Right, y, row_h, bold, True)
                y += row_h
                Dim on_page As Integer = 0
                While next_row < all.Count AndAlso (on_page = 0 OrElse y + row_h <= bounds.Bottom)
                    draw_row(g, all(next_row), widths, bounds.Right, y, row_h, body, False)
                    y += row_h
                    next_row += 1
                    on_page += 1
                End While
            End Using
            Return next_row < all.Count
        End Function

        ' The number of rows drawn so far by draw_page.
        Public ReadOnly Property printed_rows() As Integer
            Get
                Return next_row
            End Get
        End Property

        ' Cells right to left, each as wide as its column.
        Private Shared Sub draw_row(ByVal g As Graphics, ByVal cells As String(), ByVal widths As Single(), ByVal right As Single, ByVal y As Single, ByVal h As Single, ByVal f As Font, ByVal head As Boolean)
            Dim format As New StringFormat(StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.NoWrap)
            format.Trimming = StringTrimming.EllipsisCharacter
            format.LineAlignment = StringAlignment.Center
            Dim x As Single = right
            For c As Integer = 0 To widths.Length - 1
                x -= widths(c)
                Dim cell As New RectangleF(x, y, widths(c), h)
                If head Then g.FillRectangle(Brushes.Gainsboro, cell)
                g.DrawRectangle(Pens.Black, cell.X, cell.Y, cell.Width, cell.Height)
                g.DrawString(cells(c), f, Brushes.Black, New RectangleF(cell.X + 2, cell.Y, cell.Width - 4, cell.Height), format)
            Next
        End Sub

        ' Column widths in proportion to their widest text (the caption or a cell), filling the page's width.
        Private Shared Function column_widths(ByVal g As Graphics, ByVal f As Font, ByVal captions As List(Of String), ByVal all As List(Of String()), ByVal total As Single) As Single()
            Dim w(captions.Count - 1) As Single
            For c As Integer = 0 To captions.Count - 1
                w(c) = g.MeasureString(captions(c), f).Width
                For r As Integer = 0 To Math.Min(all.Count, 200) - 1
                    w(c) = Math.Max(w(c), g.MeasureString(all(r)(c), f).Width)
                Next
                w(c) = Math.Min(w(c), total / 2) + 8
            Next
            Dim sum As Single = 0
            For Each x As Single In w
                sum += x
            Next
            For c As Integer = 0 To w.Length - 1
                w(c) = w(c) * total / sum
            Next
            Return w
        End Function
    End Class
End Namespace
