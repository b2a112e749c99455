<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_request_st_change
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NumLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.Vam_requestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequestdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountnumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidstatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Vam_requestTableAdapter = New zaltatra.cyvoroTableAdapters.vam_requestTableAdapter()
        NumLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.Cyvoro,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Vam_requestBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DataGridView1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel2.SuspendLayout
        Me.SuspendLayout
        '
        'NumLabel
        '
        NumLabel.AutoSize = true
        NumLabel.Location = New System.Drawing.Point(868, 34)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(49, 13)
        NumLabel.TabIndex = 594
        NumLabel.Text = "کد تقاضا:"
        '
        'Label1
        '
        Label1.AutoSize = true
        Label1.Location = New System.Drawing.Point(594, 11)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(68, 13)
        Label1.TabIndex = 600
        Label1.Text = "شماره تقاضا:"
        '
        'Label3
        '
        Label3.AutoSize = true
        Label3.Location = New System.Drawing.Point(425, 12)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(58, 13)
        Label3.TabIndex = 602
        Label3.Text = "ش حساب:"
        '
        'Label4
        '
        Label4.AutoSize = true
        Label4.Location = New System.Drawing.Point(247, 11)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(74, 13)
        Label4.TabIndex = 604
        Label4.Text = "صاحب حساب:"
        '
        'Label5
        '
        Label5.AutoSize = true
        Label5.Location = New System.Drawing.Point(668, 10)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(90, 13)
        Label5.TabIndex = 606
        Label5.Text = "جستجو بر اساس:"
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "num", true))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(820, 30)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = true
        Me.NumTextBox.Size = New System.Drawing.Size(42, 23)
        Me.NumTextBox.TabIndex = 596
        Me.NumTextBox.TabStop = false
        '
        'Vam_requestBindingSource
        '
        Me.Vam_requestBindingSource.DataMember = "vam_request"
        Me.Vam_requestBindingSource.DataSource = Me.Cyvoro
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = false
        Me.DataGridView1.AllowUserToDeleteRows = false
        Me.DataGridView1.AllowUserToResizeRows = false
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.AutoGenerateColumns = false
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(199,Byte),Integer), CType(CType(228,Byte),Integer))
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.RequestdateDataGridViewTextBoxColumn, Me.AccountnumDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.CashDataGridViewTextBoxColumn, Me.PaidstatusDataGridViewTextBoxColumn, Me.Column1})
        Me.DataGridView1.DataSource = Me.Vam_requestBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(7, 43)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = true
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(766, 369)
        Me.DataGridView1.TabIndex = 597
        Me.DataGridView1.TabStop = false
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "شماره تقاضا"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = true
        '
        'RequestdateDataGridViewTextBoxColumn
        '
        Me.RequestdateDataGridViewTextBoxColumn.DataPropertyName = "request_date"
        Me.RequestdateDataGridViewTextBoxColumn.HeaderText = "تاریخ"
        Me.RequestdateDataGridViewTextBoxColumn.Name = "RequestdateDataGridViewTextBoxColumn"
        Me.RequestdateDataGridViewTextBoxColumn.ReadOnly = true
        '
        'AccountnumDataGridViewTextBoxColumn
        '
        Me.AccountnumDataGridViewTextBoxColumn.DataPropertyName = "account_num"
        Me.AccountnumDataGridViewTextBoxColumn.HeaderText = "ش حساب"
        Me.AccountnumDataGridViewTextBoxColumn.Name = "AccountnumDataGridViewTextBoxColumn"
        Me.AccountnumDataGridViewTextBoxColumn.ReadOnly = true
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "صاحب حساب"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = true
        '
        'CashDataGridViewTextBoxColumn
        '
        Me.CashDataGridViewTextBoxColumn.DataPropertyName = "cash"
        Me.CashDataGridViewTextBoxColumn.HeaderText = "مبلغ درخواست"
        Me.CashDataGridViewTextBoxColumn.Name = "CashDataGridViewTextBoxColumn"
        Me.CashDataGridViewTextBoxColumn.ReadOnly = true
        '
        'PaidstatusDataGridViewTextBoxColumn
        '
        Me.PaidstatusDataGridViewTextBoxColumn.DataPropertyName = "paid_status"
        Me.PaidstatusDataGridViewTextBoxColumn.HeaderText = "وضعیت تقاضا"
        Me.PaidstatusDataGridViewTextBoxColumn.Name = "PaidstatusDataGridViewTextBoxColumn"
        Me.PaidstatusDataGridViewTextBoxColumn.ReadOnly = true
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "num"
        Me.Column1.HeaderText = "تغییر وضعیت"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = true
        Me.Column1.Text = "تغییر وضعیت"
        Me.Column1.UseColumnTextForButtonValue = true
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(639, 420)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(134, 33)
        Me.Button3.TabIndex = 601
        Me.Button3.TabStop = false
        Me.Button3.Text = "ذخیره تغییرات F5"
        Me.Button3.UseVisualStyleBackColor = true
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 29)
        Me.Button5.TabIndex = 667
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = true
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Me.NumTextBox1)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Location = New System.Drawing.Point(7, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(766, 51)
        Me.Panel2.TabIndex = 668
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(142, 8)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(104, 21)
        Me.TextBox2.TabIndex = 605
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(333, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(90, 21)
        Me.TextBox1.TabIndex = 603
        '
        'NumTextBox1
        '
        Me.NumTextBox1.Location = New System.Drawing.Point(502, 8)
        Me.NumTextBox1.Name = "NumTextBox1"
        Me.NumTextBox1.Size = New System.Drawing.Size(90, 21)
        Me.NumTextBox1.TabIndex = 601
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(7, 420)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 33)
        Me.Button1.TabIndex = 669
        Me.Button1.TabStop = false
        Me.Button1.Text = "نمایش همه تقاضا ها F12"
        Me.Button1.UseVisualStyleBackColor = true
        '
        'Vam_requestTableAdapter
        '
        Me.Vam_requestTableAdapter.ClearBeforeFill = true
        '
        'vam_request_st_change
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(779, 461)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = true
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = true
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "vam_request_st_change"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تغییر وضعیت تقاضا های وام"
        CType(Me.Cyvoro,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vam_requestBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataGridView1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents f_namme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Vam_requestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vam_requestTableAdapter As zaltatra.cyvoroTableAdapters.vam_requestTableAdapter
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CashDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidstatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
End Class
