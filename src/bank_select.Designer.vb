<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bank_select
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
        Dim NumLabel As System.Windows.Forms.Label
        Dim F_nameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.bank_code = New System.Windows.Forms.TextBox()
        Me.Bank_infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.acc_num_TextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BanknameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShobehDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HesabnumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank_infoTableAdapter = New zaltatra.cyvoroTableAdapters.bank_infoTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.bank_name = New System.Windows.Forms.TextBox()
        NumLabel = New System.Windows.Forms.Label()
        F_nameLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(708, 28)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(45, 13)
        NumLabel.TabIndex = 586
        NumLabel.Text = "کد بانک:"
        '
        'F_nameLabel
        '
        F_nameLabel.AutoSize = True
        F_nameLabel.Location = New System.Drawing.Point(708, 90)
        F_nameLabel.Name = "F_nameLabel"
        F_nameLabel.Size = New System.Drawing.Size(75, 13)
        F_nameLabel.TabIndex = 587
        F_nameLabel.Text = "شماره حساب:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(708, 58)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(43, 13)
        Label1.TabIndex = 593
        Label1.Text = "نام بانک"
        '
        'bank_code
        '
        Me.bank_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bank_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "num", True))
        Me.bank_code.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_code.Location = New System.Drawing.Point(581, 28)
        Me.bank_code.Name = "bank_code"
        Me.bank_code.ReadOnly = True
        Me.bank_code.Size = New System.Drawing.Size(121, 23)
        Me.bank_code.TabIndex = 588
        Me.bank_code.TabStop = False
        '
        'Bank_infoBindingSource
        '
        Me.Bank_infoBindingSource.DataMember = "bank_info"
        Me.Bank_infoBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'acc_num_TextBox
        '
        Me.acc_num_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "hesab_num", True))
        Me.acc_num_TextBox.Location = New System.Drawing.Point(581, 87)
        Me.acc_num_TextBox.Name = "acc_num_TextBox"
        Me.acc_num_TextBox.ReadOnly = True
        Me.acc_num_TextBox.Size = New System.Drawing.Size(121, 21)
        Me.acc_num_TextBox.TabIndex = 585
        Me.acc_num_TextBox.TabStop = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.BanknameDataGridViewTextBoxColumn, Me.ShobehDataGridViewTextBoxColumn, Me.HesabnumDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.Bank_infoBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(6, 2)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(530, 351)
        Me.DataGridView2.TabIndex = 590
        Me.DataGridView2.TabStop = False
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "کد بانک"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumDataGridViewTextBoxColumn.Width = 70
        '
        'BanknameDataGridViewTextBoxColumn
        '
        Me.BanknameDataGridViewTextBoxColumn.DataPropertyName = "bank_name"
        Me.BanknameDataGridViewTextBoxColumn.HeaderText = "نام بانک"
        Me.BanknameDataGridViewTextBoxColumn.Name = "BanknameDataGridViewTextBoxColumn"
        Me.BanknameDataGridViewTextBoxColumn.ReadOnly = True
        Me.BanknameDataGridViewTextBoxColumn.Width = 150
        '
        'ShobehDataGridViewTextBoxColumn
        '
        Me.ShobehDataGridViewTextBoxColumn.DataPropertyName = "shobeh"
        Me.ShobehDataGridViewTextBoxColumn.HeaderText = "نام و شماره شعبه"
        Me.ShobehDataGridViewTextBoxColumn.Name = "ShobehDataGridViewTextBoxColumn"
        Me.ShobehDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShobehDataGridViewTextBoxColumn.Width = 170
        '
        'HesabnumDataGridViewTextBoxColumn
        '
        Me.HesabnumDataGridViewTextBoxColumn.DataPropertyName = "hesab_num"
        Me.HesabnumDataGridViewTextBoxColumn.HeaderText = "شماره حساب"
        Me.HesabnumDataGridViewTextBoxColumn.Name = "HesabnumDataGridViewTextBoxColumn"
        Me.HesabnumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Bank_infoTableAdapter
        '
        Me.Bank_infoTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(362, 356)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 26)
        Me.Button2.TabIndex = 592
        Me.Button2.Text = "انصراف Esc"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(438, 356)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 26)
        Me.Button1.TabIndex = 591
        Me.Button1.Text = "تایید Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bank_name
        '
        Me.bank_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bank_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "bank_name", True))
        Me.bank_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_name.Location = New System.Drawing.Point(581, 58)
        Me.bank_name.Name = "bank_name"
        Me.bank_name.ReadOnly = True
        Me.bank_name.Size = New System.Drawing.Size(121, 23)
        Me.bank_name.TabIndex = 594
        Me.bank_name.TabStop = False
        '
        'bank_select
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(544, 392)
        Me.Controls.Add(Me.bank_name)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.bank_code)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(F_nameLabel)
        Me.Controls.Add(Me.acc_num_TextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "bank_select"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتخاب بانک"
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bank_code As System.Windows.Forms.TextBox
    Friend WithEvents acc_num_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bank_infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Bank_infoTableAdapter As zaltatra.cyvoroTableAdapters.bank_infoTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bank_name As System.Windows.Forms.TextBox
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BanknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShobehDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HesabnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
