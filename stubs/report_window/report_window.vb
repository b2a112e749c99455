' Not a stand-in of its own: the one plain window that the two report renderers' stand-ins (stubs/DevExpress XtraReport,
' stubs/Stimulsoft StiReport) show for Show/Preview/Print/Design: the report's title, the texts set on its components
' (a grid of name and text) and the rows of its data (a grid; a table chosen in a combo box when there are several), with a button that prints the same on a printer.

Namespace stubs_render

    Friend Class report_window
        Inherits Form

        Friend ReadOnly TextsGrid As New DataGridView
        Friend ReadOnly RowsGrid As New DataGridView
        Private ReadOnly title_label As New Label
        Private ReadOnly print_button As New Button
        Private ReadOnly close_button As New Button
        Friend ReadOnly TableCombo As New ComboBox
        Private ReadOnly texts As DataTable
        Private rows As DataTable
        Private ReadOnly tables As New List(Of DataTable)

        ' title: the report's name; texts: (component name, text) pairs; data: the report's rows, a DataTable, a DataSet or a list of
        ' DataTables (the tables that hold rows, chosen in a combo box), or Nothing.
        Friend Sub New(ByVal title As String, ByVal texts As IEnumerable(Of KeyValuePair(Of String, String)), ByVal data As Object)
            Me.texts = New DataTable("texts")
            Me.texts.Columns.Add("name", GetType(String))
            Me.texts.Columns.Add("text", GetType(String))
            For Each t As KeyValuePair(Of String, String) In texts
                Me.texts.Rows.Add(t.Key, t.Value)
            Next
            If TypeOf data Is DataTable Then tables.Add(DirectCast(data, DataTable))
            If TypeOf data Is DataSet Then data = DirectCast(data, DataSet).Tables
            If TypeOf data Is System.Collections.IEnumerable AndAlso Not TypeOf data Is DataTable Then
                For Each t As DataTable In DirectCast(data, System.Collections.IEnumerable)
                    If t.Rows.Count > 0 Then tables.Add(t)
                Next
            End If
            If tables.Count > 0 Then rows = tables(0)

            Text = title
            RightToLeft = RightToLeft.Yes
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(800, 600)
            ShowInTaskbar = False

            title_label.Text = title
            title_label.Dock = DockStyle.Top
            title_label.Height = 30
            title_label.Font = New Font(Font.FontFamily, 12, FontStyle.Bold)
            title_label.TextAlign = ContentAlignment.MiddleCenter

            For Each g As DataGridView In New DataGridView() {TextsGrid, RowsGrid}
                g.ReadOnly = True
                g.AllowUserToAddRows = False
                g.AllowUserToDeleteRows = False
                g.Dock = DockStyle.Fill
                g.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Next
            TextsGrid.Name = "TextsGrid"
            RowsGrid.Name = "RowsGrid"
            TextsGrid.DataSource = Me.texts
            If rows IsNot Nothing Then RowsGrid.DataSource = rows
            TableCombo.DropDownStyle = ComboBoxStyle.DropDownList
            TableCombo.Dock = DockStyle.Top
            For Each t As DataTable In tables
                TableCombo.Items.Add(t.TableName)
            Next
            If tables.Count > 0 Then TableCombo.SelectedIndex = 0
            AddHandler TableCombo.SelectedIndexChanged, _
                Sub(s As Object, e As EventArgs)
                    rows = tables(TableCombo.SelectedIndex)
                    RowsGrid.DataSource = rows
                End Sub

            Dim split As New SplitContainer
            split.Dock = DockStyle.Fill
            split.Orientation = Orientation.Horizontal
            split.Panel1.Controls.Add(TextsGrid)
            split.Panel2.Controls.Add(RowsGrid)
            If tables.Count > 1 Then split.Panel2.Controls.Add(TableCombo)
            split.Panel2Collapsed = rows Is Nothing

            Dim buttons As New FlowLayoutPanel
            buttons.Dock = DockStyle.Bottom
            buttons.Height = 36
            print_button.Text = "چاپ"
            close_button.Text = "بستن"
            close_button.DialogResult = DialogResult.Cancel
            AddHandler print_button.Click, AddressOf print_click
            buttons.Controls.Add(print_button)
            buttons.Controls.Add(close_button)
            CancelButton = close_button

            Controls.Add(split)
            Controls.Add(buttons)
            Controls.Add(title_label)
        End Sub

        ' The lines printed: the title, each "name: text", then each row's values joined by " | ".
        Friend Function Lines() As List(Of String)
            Dim l As New List(Of String)
            l.Add(Text)
            For Each r As DataRow In texts.Rows
                l.Add(r("name").ToString() & ": " & r("text").ToString())
            Next
            If rows IsNot Nothing Then
                Dim head As New List(Of String)
                For Each c As DataColumn In rows.Columns
                    head.Add(c.ColumnName)
                Next
                l.Add(String.Join(" | ", head.ToArray()))
                For Each r As DataRow In rows.Rows
                    If r.RowState = DataRowState.Deleted Then Continue For
                    Dim cells As New List(Of String)
                    For Each o As Object In r.ItemArray
                        cells.Add(If(o Is Nothing, "", o.ToString()))
                    Next
                    l.Add(String.Join(" | ", cells.ToArray()))
                Next
            End If
            Return l
        End Function

        Private Sub print_click(ByVal sender As Object, ByVal e As EventArgs)
            Dim lines As List(Of String) = Me.Lines()
            Dim at As Integer = 0
            Using doc As New PrintDocument, dlg As New PrintDialog
                doc.DocumentName = Text
                dlg.Document = doc
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                AddHandler doc.PrintPage, _
                    Sub(s As Object, pe As PrintPageEventArgs)
                        Dim y As Single = pe.MarginBounds.Top
                        Dim fmt As New StringFormat(StringFormatFlags.DirectionRightToLeft)
                        While at < lines.Count
                            Dim h As Single = Font.GetHeight(pe.Graphics)
                            If y + h > pe.MarginBounds.Bottom Then Exit While
                            pe.Graphics.DrawString(lines(at), Font, Brushes.Black, New RectangleF(pe.MarginBounds.Left, y, pe.MarginBounds.Width, h), fmt)
                            y += h
                            at += 1
                        End While
                        pe.HasMorePages = at < lines.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ' Shows the window modally (callers' Show/Print/Preview/Design all come here).
        Friend Shared Function Present(ByVal title As String, ByVal texts As IEnumerable(Of KeyValuePair(Of String, String)), ByVal data As Object) As DialogResult
            Using w As New report_window(title, texts, data)
                Return w.ShowDialog()
            End Using
        End Function
    End Class
End Namespace
