<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheque_info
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
        Me.components = New System.ComponentModel.Container
        Dim NumLabel As System.Windows.Forms.Label
        Dim F_nameLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.Bank_infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro2
        Me.F_nameTextBox = New System.Windows.Forms.TextBox
        Me.Bank_infoTableAdapter = New zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BanknameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ShobeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountnumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirstmojoodiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button3 = New System.Windows.Forms.Button
        Me.acc_num_tb = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        NumLabel = New System.Windows.Forms.Label
        F_nameLabel = New System.Windows.Forms.Label
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(824, 51)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(50, 14)
        NumLabel.TabIndex = 586
        NumLabel.Text = "کد بانک:"
        '
        'F_nameLabel
        '
        F_nameLabel.AutoSize = True
        F_nameLabel.Location = New System.Drawing.Point(824, 79)
        F_nameLabel.Name = "F_nameLabel"
        F_nameLabel.Size = New System.Drawing.Size(25, 14)
        F_nameLabel.TabIndex = 587
        F_nameLabel.Text = "نام:"
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(675, 51)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(141, 16)
        Me.NumTextBox.TabIndex = 588
        Me.NumTextBox.TabStop = False
        '
        'Bank_infoBindingSource
        '
        Me.Bank_infoBindingSource.DataMember = "bank_info"
        Me.Bank_infoBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'F_nameTextBox
        '
        Me.F_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "bank_name", True))
        Me.F_nameTextBox.Location = New System.Drawing.Point(713, 74)
        Me.F_nameTextBox.Name = "F_nameTextBox"
        Me.F_nameTextBox.ReadOnly = True
        Me.F_nameTextBox.Size = New System.Drawing.Size(103, 22)
        Me.F_nameTextBox.TabIndex = 585
        Me.F_nameTextBox.TabStop = False
        '
        'Bank_infoTableAdapter
        '
        Me.Bank_infoTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(346, 337)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 34)
        Me.Button1.TabIndex = 593
        Me.Button1.Text = "تعریف دسته چک بانک انتخاب شده F2"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.BanknameDataGridViewTextBoxColumn, Me.ShobeDataGridViewTextBoxColumn, Me.AccountnumberDataGridViewTextBoxColumn, Me.FirstmojoodiDataGridViewTextBoxColumn})
        Me.DataGridView4.DataSource = Me.Bank_infoBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(5, 5)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView4.Size = New System.Drawing.Size(563, 326)
        Me.DataGridView4.TabIndex = 594
        Me.DataGridView4.TabStop = False
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "کد بانک"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumDataGridViewTextBoxColumn.Width = 80
        '
        'BanknameDataGridViewTextBoxColumn
        '
        Me.BanknameDataGridViewTextBoxColumn.DataPropertyName = "bank_name"
        Me.BanknameDataGridViewTextBoxColumn.HeaderText = "نام بانک"
        Me.BanknameDataGridViewTextBoxColumn.Name = "BanknameDataGridViewTextBoxColumn"
        Me.BanknameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ShobeDataGridViewTextBoxColumn
        '
        Me.ShobeDataGridViewTextBoxColumn.DataPropertyName = "shobe"
        Me.ShobeDataGridViewTextBoxColumn.HeaderText = "شعبه"
        Me.ShobeDataGridViewTextBoxColumn.Name = "ShobeDataGridViewTextBoxColumn"
        Me.ShobeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShobeDataGridViewTextBoxColumn.Width = 110
        '
        'AccountnumberDataGridViewTextBoxColumn
        '
        Me.AccountnumberDataGridViewTextBoxColumn.DataPropertyName = "account_number"
        Me.AccountnumberDataGridViewTextBoxColumn.HeaderText = "ش حساب"
        Me.AccountnumberDataGridViewTextBoxColumn.Name = "AccountnumberDataGridViewTextBoxColumn"
        Me.AccountnumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirstmojoodiDataGridViewTextBoxColumn
        '
        Me.FirstmojoodiDataGridViewTextBoxColumn.DataPropertyName = "first_mojoodi"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = "0"
        Me.FirstmojoodiDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.FirstmojoodiDataGridViewTextBoxColumn.HeaderText = "موجودی اولیه"
        Me.FirstmojoodiDataGridViewTextBoxColumn.Name = "FirstmojoodiDataGridViewTextBoxColumn"
        Me.FirstmojoodiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button3.Location = New System.Drawing.Point(5, 337)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 34)
        Me.Button3.TabIndex = 660
        Me.Button3.Text = "تعریف بانک جدید"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'acc_num_tb
        '
        Me.acc_num_tb.BackColor = System.Drawing.Color.LightSteelBlue
        Me.acc_num_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "account_number", True))
        Me.acc_num_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.acc_num_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.acc_num_tb.Location = New System.Drawing.Point(713, 102)
        Me.acc_num_tb.Name = "acc_num_tb"
        Me.acc_num_tb.ReadOnly = True
        Me.acc_num_tb.Size = New System.Drawing.Size(103, 22)
        Me.acc_num_tb.TabIndex = 662
        Me.acc_num_tb.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(820, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 14)
        Me.Label5.TabIndex = 661
        Me.Label5.Text = "ش حساب:"
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.help__2_
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(118, 339)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 32)
        Me.Button4.TabIndex = 680
        Me.Button4.Text = "راهنما"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'cheque_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(573, 379)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.acc_num_tb)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(F_nameLabel)
        Me.Controls.Add(Me.F_nameTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cheque_info"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف دسته چک برای بانک های موجود"
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bank_infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cyvoro As zaltatra.cyvoro2
    Friend WithEvents ShobehDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HesabnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MojoodiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank_infoTableAdapter As zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BanknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShobeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountnumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstmojoodiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents acc_num_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
