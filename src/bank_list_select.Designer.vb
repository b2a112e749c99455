<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bank_list_select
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Bank_infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro2 = New zaltatra.cyvoro2
        Me.Bank_infoTableAdapter = New zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.bank_nameLabel1 = New System.Windows.Forms.Label
        Me.shobehLabel1 = New System.Windows.Forms.Label
        Me.acc_numLabel1 = New System.Windows.Forms.Label
        Me.bank_codeLabel1 = New System.Windows.Forms.Label
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.first_mojoodi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Owner_nameLabel1 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button4_pb = New System.Windows.Forms.PictureBox
        Me.Button3_pb = New System.Windows.Forms.PictureBox
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Button4_pb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Button3_pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bank_infoBindingSource
        '
        Me.Bank_infoBindingSource.DataMember = "bank_info"
        Me.Bank_infoBindingSource.DataSource = Me.Cyvoro2
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Bank_infoTableAdapter
        '
        Me.Bank_infoTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(453, 300)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 32)
        Me.Button1.TabIndex = 657
        Me.Button1.Text = "تایید Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(175, 301)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 32)
        Me.Button3.TabIndex = 659
        Me.Button3.Tag = "2"
        Me.Button3.Text = "تعریف بانک جدید"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(372, 300)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 658
        Me.Button2.Text = " انصراف Esc"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'bank_nameLabel1
        '
        Me.bank_nameLabel1.AutoSize = True
        Me.bank_nameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "bank_name", True))
        Me.bank_nameLabel1.Location = New System.Drawing.Point(583, 48)
        Me.bank_nameLabel1.Name = "bank_nameLabel1"
        Me.bank_nameLabel1.Size = New System.Drawing.Size(62, 13)
        Me.bank_nameLabel1.TabIndex = 659
        Me.bank_nameLabel1.Text = "bank_name"
        '
        'shobehLabel1
        '
        Me.shobehLabel1.AutoSize = True
        Me.shobehLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "shobe", True))
        Me.shobehLabel1.Location = New System.Drawing.Point(583, 77)
        Me.shobehLabel1.Name = "shobehLabel1"
        Me.shobehLabel1.Size = New System.Drawing.Size(42, 13)
        Me.shobehLabel1.TabIndex = 660
        Me.shobehLabel1.Text = "shobeh"
        '
        'acc_numLabel1
        '
        Me.acc_numLabel1.AutoSize = True
        Me.acc_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "account_number", True))
        Me.acc_numLabel1.Location = New System.Drawing.Point(583, 106)
        Me.acc_numLabel1.Name = "acc_numLabel1"
        Me.acc_numLabel1.Size = New System.Drawing.Size(49, 13)
        Me.acc_numLabel1.TabIndex = 661
        Me.acc_numLabel1.Text = "acc_num"
        '
        'bank_codeLabel1
        '
        Me.bank_codeLabel1.AutoSize = True
        Me.bank_codeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "num", True))
        Me.bank_codeLabel1.Location = New System.Drawing.Point(583, 25)
        Me.bank_codeLabel1.Name = "bank_codeLabel1"
        Me.bank_codeLabel1.Size = New System.Drawing.Size(59, 13)
        Me.bank_codeLabel1.TabIndex = 662
        Me.bank_codeLabel1.Text = "bank_code"
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.first_mojoodi})
        Me.DataGridView4.DataSource = Me.Bank_infoBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(5, 3)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView4.Size = New System.Drawing.Size(552, 291)
        Me.DataGridView4.TabIndex = 663
        Me.DataGridView4.TabStop = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "num"
        Me.DataGridViewTextBoxColumn9.HeaderText = "کد"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "bank_name"
        Me.DataGridViewTextBoxColumn10.HeaderText = "نام بانک"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 90
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "shobe"
        Me.DataGridViewTextBoxColumn11.HeaderText = "شعبه"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 90
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "account_number"
        Me.DataGridViewTextBoxColumn12.HeaderText = "شماره حساب"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 140
        '
        'first_mojoodi
        '
        Me.first_mojoodi.DataPropertyName = "first_mojoodi"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        Me.first_mojoodi.DefaultCellStyle = DataGridViewCellStyle4
        Me.first_mojoodi.HeaderText = "موجودی اولیه"
        Me.first_mojoodi.Name = "first_mojoodi"
        Me.first_mojoodi.ReadOnly = True
        '
        'Owner_nameLabel1
        '
        Me.Owner_nameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "owner_name", True))
        Me.Owner_nameLabel1.Location = New System.Drawing.Point(573, 132)
        Me.Owner_nameLabel1.Name = "Owner_nameLabel1"
        Me.Owner_nameLabel1.Size = New System.Drawing.Size(87, 23)
        Me.Owner_nameLabel1.TabIndex = 664
        Me.Owner_nameLabel1.Text = "owner name:"
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button4.Location = New System.Drawing.Point(5, 300)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(143, 32)
        Me.Button4.TabIndex = 665
        Me.Button4.Tag = "4"
        Me.Button4.Text = "تعریف دسته چک جدید"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button4_pb
        '
        Me.Button4_pb.Location = New System.Drawing.Point(149, 311)
        Me.Button4_pb.Name = "Button4_pb"
        Me.Button4_pb.Size = New System.Drawing.Size(24, 15)
        Me.Button4_pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Button4_pb.TabIndex = 678
        Me.Button4_pb.TabStop = False
        Me.Button4_pb.Tag = "4"
        Me.Button4_pb.Visible = False
        '
        'Button3_pb
        '
        Me.Button3_pb.Location = New System.Drawing.Point(274, 310)
        Me.Button3_pb.Name = "Button3_pb"
        Me.Button3_pb.Size = New System.Drawing.Size(24, 15)
        Me.Button3_pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Button3_pb.TabIndex = 679
        Me.Button3_pb.TabStop = False
        Me.Button3_pb.Tag = "2"
        Me.Button3_pb.Visible = False
        '
        'bank_list_select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(562, 340)
        Me.Controls.Add(Me.Button3_pb)
        Me.Controls.Add(Me.Button4_pb)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Owner_nameLabel1)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.bank_codeLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.acc_numLabel1)
        Me.Controls.Add(Me.shobehLabel1)
        Me.Controls.Add(Me.bank_nameLabel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "bank_list_select"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف اطلاعات بانک"
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button4_pb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Button3_pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents Bank_infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bank_infoTableAdapter As zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents bank_nameLabel1 As System.Windows.Forms.Label
    Friend WithEvents shobehLabel1 As System.Windows.Forms.Label
    Friend WithEvents acc_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents bank_codeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents first_mojoodi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Owner_nameLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button4_pb As System.Windows.Forms.PictureBox
    Friend WithEvents Button3_pb As System.Windows.Forms.PictureBox
End Class
