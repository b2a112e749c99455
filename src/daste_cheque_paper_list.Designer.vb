<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daste_cheque_paper_list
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.del_col = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Cyvoro2 = New zaltatra.cyvoro2()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Check_st_listBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Check_st_listTableAdapter = New zaltatra.cyvoro2TableAdapters.check_st_listTableAdapter()
        Me.num_lbl = New System.Windows.Forms.Label()
        Me.ch_status_lbl = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check_st_listBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.del_col})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(648, 411)
        Me.DataGridView1.TabIndex = 481
        Me.DataGridView1.TabStop = False
        '
        'del_col
        '
        Me.del_col.HeaderText = "حذف ردیف"
        Me.del_col.Name = "del_col"
        Me.del_col.ReadOnly = True
        Me.del_col.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.del_col.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.del_col.Text = "حذف ردیف"
        Me.del_col.UseColumnTextForButtonValue = True
        Me.del_col.Width = 90
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.printer11
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button1.Location = New System.Drawing.Point(6, 421)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 31)
        Me.Button1.TabIndex = 482
        Me.Button1.Text = "چاپ لیست"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Check_st_listBindingSource
        '
        Me.Check_st_listBindingSource.DataMember = "check_st_list"
        Me.Check_st_listBindingSource.DataSource = Me.Cyvoro2
        '
        'Check_st_listTableAdapter
        '
        Me.Check_st_listTableAdapter.ClearBeforeFill = True
        '
        'num_lbl
        '
        Me.num_lbl.AutoSize = True
        Me.num_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Check_st_listBindingSource, "dase_check_list_num", True))
        Me.num_lbl.Location = New System.Drawing.Point(686, 50)
        Me.num_lbl.Name = "num_lbl"
        Me.num_lbl.Size = New System.Drawing.Size(27, 13)
        Me.num_lbl.TabIndex = 484
        Me.num_lbl.Text = "num"
        '
        'ch_status_lbl
        '
        Me.ch_status_lbl.AutoSize = True
        Me.ch_status_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Check_st_listBindingSource, "statuss", True))
        Me.ch_status_lbl.Location = New System.Drawing.Point(686, 81)
        Me.ch_status_lbl.Name = "ch_status_lbl"
        Me.ch_status_lbl.Size = New System.Drawing.Size(54, 13)
        Me.ch_status_lbl.TabIndex = 485
        Me.ch_status_lbl.Text = "ch_status"
        '
        'daste_cheque_paper_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(660, 460)
        Me.Controls.Add(Me.ch_status_lbl)
        Me.Controls.Add(Me.num_lbl)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daste_cheque_paper_list"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست برگه های چک تعریف شده"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check_st_listBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BankcodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BanknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TonumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TedadbargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents Check_st_listBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Check_st_listTableAdapter As zaltatra.cyvoro2TableAdapters.check_st_listTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents del_col As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents num_lbl As System.Windows.Forms.Label
    Friend WithEvents ch_status_lbl As System.Windows.Forms.Label
End Class
