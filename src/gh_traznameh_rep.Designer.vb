<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gh_traznameh_rep
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.butt_col = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.from_date = New System.Windows.Forms.MaskedTextBox()
        Me.to_date = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tashkhis_tb = New System.Windows.Forms.Label()
        Me.mandeh_sum = New C1.Win.C1Input.C1TextBox()
        Me.bes_sum = New C1.Win.C1Input.C1TextBox()
        Me.bed_sum_tb = New C1.Win.C1Input.C1TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.help_cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        DateLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.mandeh_sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bes_sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.help_cm.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(715, 15)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(44, 14)
        DateLabel.TabIndex = 698
        DateLabel.Text = "از تاریخ:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(579, 15)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(44, 14)
        Label1.TabIndex = 701
        Label1.Text = "تا تاریخ:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(339, 8)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(66, 14)
        Label2.TabIndex = 702
        Label2.Text = "جمع ستون:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(338, 33)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(109, 14)
        Label4.TabIndex = 704
        Label4.Text = "موجودی کل صندوق:"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.butt_col})
        Me.DataGridView2.Location = New System.Drawing.Point(5, 49)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.Size = New System.Drawing.Size(761, 447)
        Me.DataGridView2.TabIndex = 691
        '
        'butt_col
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.butt_col.DefaultCellStyle = DataGridViewCellStyle3
        Me.butt_col.HeaderText = "نمایش جزئیات"
        Me.butt_col.Name = "butt_col"
        Me.butt_col.ReadOnly = True
        Me.butt_col.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.butt_col.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.butt_col.Text = "نمایش جزئیات"
        Me.butt_col.UseColumnTextForButtonValue = True
        Me.butt_col.Width = 110
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = My.Resources.Resources.printer11
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(258, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 30)
        Me.Button1.TabIndex = 695
        Me.Button1.Text = " شروع محاسبه F9"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = My.Resources.Resources.report
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(6, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 30)
        Me.Button3.TabIndex = 696
        Me.Button3.Text = "چاپ گزارش F8"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'from_date
        '
        Me.from_date.BackColor = System.Drawing.Color.White
        Me.from_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.from_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.from_date.Location = New System.Drawing.Point(626, 11)
        Me.from_date.Mask = "0000/99/99"
        Me.from_date.Name = "from_date"
        Me.from_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.from_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.from_date.Size = New System.Drawing.Size(88, 22)
        Me.from_date.TabIndex = 697
        Me.from_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.from_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'to_date
        '
        Me.to_date.BackColor = System.Drawing.Color.White
        Me.to_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.to_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.to_date.Location = New System.Drawing.Point(490, 11)
        Me.to_date.Mask = "0000/99/99"
        Me.to_date.Name = "to_date"
        Me.to_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.to_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.to_date.Size = New System.Drawing.Size(88, 22)
        Me.to_date.TabIndex = 700
        Me.to_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.to_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(391, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox1.TabIndex = 702
        Me.CheckBox1.Text = "از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.to_date)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.from_date)
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 45)
        Me.Panel1.TabIndex = 703
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.searchh
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(584, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 32)
        Me.Button2.TabIndex = 705
        Me.Button2.Tag = "60"
        Me.Button2.Text = "مغایرت گیری حساب ها"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(510, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 29)
        Me.Button5.TabIndex = 839
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.tashkhis_tb)
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.mandeh_sum)
        Me.Panel2.Controls.Add(Me.bes_sum)
        Me.Panel2.Controls.Add(Me.bed_sum_tb)
        Me.Panel2.Location = New System.Drawing.Point(5, 495)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(761, 64)
        Me.Panel2.TabIndex = 704
        '
        'tashkhis_tb
        '
        Me.tashkhis_tb.BackColor = System.Drawing.Color.Lavender
        Me.tashkhis_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tashkhis_tb.Location = New System.Drawing.Point(66, 30)
        Me.tashkhis_tb.Name = "tashkhis_tb"
        Me.tashkhis_tb.Size = New System.Drawing.Size(132, 21)
        Me.tashkhis_tb.TabIndex = 705
        Me.tashkhis_tb.Text = "تشخیص:"
        '
        'mandeh_sum
        '
        Me.mandeh_sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mandeh_sum.DataType = GetType(Double)
        Me.mandeh_sum.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mandeh_sum.DisableOnNoData = False
        Me.mandeh_sum.DisplayFormat.CustomFormat = "c0"
        Me.mandeh_sum.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mandeh_sum.EditFormat.CustomFormat = "c0"
        Me.mandeh_sum.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mandeh_sum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mandeh_sum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mandeh_sum.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.mandeh_sum.Location = New System.Drawing.Point(203, 30)
        Me.mandeh_sum.Margin = New System.Windows.Forms.Padding(4)
        Me.mandeh_sum.Name = "mandeh_sum"
        Me.mandeh_sum.NullText = "0"
        Me.mandeh_sum.ReadOnly = True
        Me.mandeh_sum.Size = New System.Drawing.Size(132, 21)
        Me.mandeh_sum.TabIndex = 5
        Me.mandeh_sum.Tag = Nothing
        '
        'bes_sum
        '
        Me.bes_sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bes_sum.DataType = GetType(Double)
        Me.bes_sum.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bes_sum.DisableOnNoData = False
        Me.bes_sum.DisplayFormat.CustomFormat = "c0"
        Me.bes_sum.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bes_sum.EditFormat.CustomFormat = "c0"
        Me.bes_sum.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bes_sum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bes_sum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bes_sum.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.bes_sum.Location = New System.Drawing.Point(66, 5)
        Me.bes_sum.Margin = New System.Windows.Forms.Padding(4)
        Me.bes_sum.Name = "bes_sum"
        Me.bes_sum.NullText = "0"
        Me.bes_sum.ReadOnly = True
        Me.bes_sum.Size = New System.Drawing.Size(132, 21)
        Me.bes_sum.TabIndex = 4
        Me.bes_sum.Tag = Nothing
        '
        'bed_sum_tb
        '
        Me.bed_sum_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bed_sum_tb.DataType = GetType(Double)
        Me.bed_sum_tb.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bed_sum_tb.DisableOnNoData = False
        Me.bed_sum_tb.DisplayFormat.CustomFormat = "c0"
        Me.bed_sum_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bed_sum_tb.EditFormat.CustomFormat = "c0"
        Me.bed_sum_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bed_sum_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bed_sum_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bed_sum_tb.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.bed_sum_tb.Location = New System.Drawing.Point(203, 5)
        Me.bed_sum_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.bed_sum_tb.Name = "bed_sum_tb"
        Me.bed_sum_tb.NullText = "0"
        Me.bed_sum_tb.ReadOnly = True
        Me.bed_sum_tb.Size = New System.Drawing.Size(132, 21)
        Me.bed_sum_tb.TabIndex = 3
        Me.bed_sum_tb.Tag = Nothing
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "traznameh_dt"
        Me.BindingSource1.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'help_cm
        '
        Me.help_cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem, Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem})
        Me.help_cm.Name = "help_cm"
        Me.help_cm.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.help_cm.Size = New System.Drawing.Size(282, 48)
        '
        'روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem
        '
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Name = "روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem"
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Text = "گزارش کلی کارکرد موسسه ( ترازنامه)"
        '
        'روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem
        '
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Name = "روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem"
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Text = "روش چک کردن حساب ها و رفع مغایرت آنها"
        '
        'gh_traznameh_rep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(772, 564)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "gh_traznameh_rep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش کلی کارکرد موسسه ( ترازنامه)"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.mandeh_sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bes_sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.help_cm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents from_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents to_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents mandeh_sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents bes_sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents bed_sum_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents tashkhis_tb As System.Windows.Forms.Label
    Friend WithEvents butt_col As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents help_cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
