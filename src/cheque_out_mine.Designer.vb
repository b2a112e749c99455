<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheque_out_mine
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
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Moshtari_codeLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim NumLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Naqd_mablaqLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cheque_out_mine))
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.Out_cheque_khodemanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Moshtari_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Moshtari_codeTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.factor_code = New System.Windows.Forms.TextBox()
        Me.main_Panel = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.sarresid_date = New System.Windows.Forms.MaskedTextBox()
        Me.mablaq_cheque = New C1.Win.C1Input.C1TextBox()
        Me.register_date_tb = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.account_num = New System.Windows.Forms.TextBox()
        Me.bank_name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.status_textbox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.bank_code = New System.Windows.Forms.TextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_3_3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_3_2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_3_1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cancel_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.print_button = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GggToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپرسیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.status_code = New System.Windows.Forms.TextBox()
        Me.Out_cheque_khodemanTableAdapter = New zaltatra.cyvoroTableAdapters.out_cheque_khodemanTableAdapter()
        Me.BankinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bank_infoTableAdapter = New zaltatra.cyvoroTableAdapters.bank_infoTableAdapter()
        Me.Button8 = New System.Windows.Forms.Button()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Moshtari_codeLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        NumLabel = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Naqd_mablaqLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        CType(Me.Out_cheque_khodemanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.main_Panel.SuspendLayout()
        CType(Me.mablaq_cheque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BankinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Location = New System.Drawing.Point(66, 6)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 365
        Label7.Text = "زمان:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Location = New System.Drawing.Point(202, 5)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(32, 13)
        Label5.TabIndex = 363
        Label5.Text = "تاریخ:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Location = New System.Drawing.Point(351, 5)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 361
        Label6.Text = "نام کاربر:"
        '
        'Moshtari_codeLabel
        '
        Moshtari_codeLabel.AutoSize = True
        Moshtari_codeLabel.Location = New System.Drawing.Point(657, 60)
        Moshtari_codeLabel.Name = "Moshtari_codeLabel"
        Moshtari_codeLabel.Size = New System.Drawing.Size(62, 13)
        Moshtari_codeLabel.TabIndex = 93
        Moshtari_codeLabel.Text = "کد مشتری:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(657, 118)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(51, 13)
        Label2.TabIndex = 483
        Label2.Text = "کد فاکتور:"
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.BackColor = System.Drawing.Color.Transparent
        NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        NumLabel.Location = New System.Drawing.Point(377, 12)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(71, 14)
        NumLabel.TabIndex = 543
        NumLabel.Text = "شماره سند:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label10.Location = New System.Drawing.Point(377, 71)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(83, 14)
        Label10.TabIndex = 545
        Label10.Text = "شماره حساب:"
        '
        'Naqd_mablaqLabel
        '
        Naqd_mablaqLabel.AutoSize = True
        Naqd_mablaqLabel.BackColor = System.Drawing.Color.Transparent
        Naqd_mablaqLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Naqd_mablaqLabel.Location = New System.Drawing.Point(377, 184)
        Naqd_mablaqLabel.Name = "Naqd_mablaqLabel"
        Naqd_mablaqLabel.Size = New System.Drawing.Size(56, 14)
        Naqd_mablaqLabel.TabIndex = 538
        Naqd_mablaqLabel.Text = "مبلغ چک:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label4.Location = New System.Drawing.Point(377, 128)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(105, 14)
        Label4.TabIndex = 541
        Label4.Text = "تاریخ سررسید چک:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.Transparent
        DateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DateLabel.Location = New System.Drawing.Point(377, 100)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(86, 14)
        DateLabel.TabIndex = 537
        DateLabel.Text = "تاریخ صدور چک:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(657, 146)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(45, 13)
        Label11.TabIndex = 534
        Label11.Text = "کد بانک:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Location = New System.Drawing.Point(656, 204)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(66, 13)
        Label1.TabIndex = 549
        Label1.Text = "وضعیت چک:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(657, 173)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(94, 13)
        Label8.TabIndex = 624
        Label8.Text = "کدنوع پرداخت چک:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(466, 6)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(89, 13)
        Label12.TabIndex = 632
        Label12.Text = "ش سند اتوماتیک:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label14.ForeColor = System.Drawing.Color.Maroon
        Label14.Location = New System.Drawing.Point(43, 154)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(156, 13)
        Label14.TabIndex = 553
        Label14.Text = "نکته: شماره برگه حتما عدد باشد"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label15.ForeColor = System.Drawing.Color.Maroon
        Label15.Location = New System.Drawing.Point(108, 43)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(14, 14)
        Label15.TabIndex = 625
        Label15.Text = "*"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label16.ForeColor = System.Drawing.Color.Maroon
        Label16.Location = New System.Drawing.Point(177, 100)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(14, 14)
        Label16.TabIndex = 626
        Label16.Text = "*"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label17.ForeColor = System.Drawing.Color.Maroon
        Label17.Location = New System.Drawing.Point(134, 126)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(14, 14)
        Label17.TabIndex = 627
        Label17.Text = "*"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label18.ForeColor = System.Drawing.Color.Maroon
        Label18.Location = New System.Drawing.Point(177, 184)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(14, 14)
        Label18.TabIndex = 628
        Label18.Text = "*"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "edit_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(-1, 6)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(61, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
        '
        'Out_cheque_khodemanBindingSource
        '
        Me.Out_cheque_khodemanBindingSource.DataMember = "out_cheque_khodeman"
        Me.Out_cheque_khodemanBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Location = New System.Drawing.Point(236, 4)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(109, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "edit_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(99, 4)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(97, 23)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(657, 85)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 22)
        Me.Button1.TabIndex = 488
        Me.Button1.Text = "نام مشتری:"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Moshtari_nameTextBox
        '
        Me.Moshtari_nameTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Moshtari_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "moshtari_name", True))
        Me.Moshtari_nameTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Moshtari_nameTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Moshtari_nameTextBox.Location = New System.Drawing.Point(590, 87)
        Me.Moshtari_nameTextBox.Name = "Moshtari_nameTextBox"
        Me.Moshtari_nameTextBox.ReadOnly = True
        Me.Moshtari_nameTextBox.Size = New System.Drawing.Size(61, 22)
        Me.Moshtari_nameTextBox.TabIndex = 96
        Me.Moshtari_nameTextBox.TabStop = False
        '
        'Moshtari_codeTextBox
        '
        Me.Moshtari_codeTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Moshtari_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "moshtari_code", True))
        Me.Moshtari_codeTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Moshtari_codeTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Moshtari_codeTextBox.Location = New System.Drawing.Point(590, 57)
        Me.Moshtari_codeTextBox.Name = "Moshtari_codeTextBox"
        Me.Moshtari_codeTextBox.ReadOnly = True
        Me.Moshtari_codeTextBox.Size = New System.Drawing.Size(61, 22)
        Me.Moshtari_codeTextBox.TabIndex = 0
        Me.Moshtari_codeTextBox.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 302)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(570, 173)
        Me.DataGridView1.TabIndex = 481
        Me.DataGridView1.TabStop = False
        '
        'factor_code
        '
        Me.factor_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.factor_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "factor_code", True))
        Me.factor_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.factor_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.factor_code.Location = New System.Drawing.Point(590, 115)
        Me.factor_code.Name = "factor_code"
        Me.factor_code.ReadOnly = True
        Me.factor_code.Size = New System.Drawing.Size(61, 22)
        Me.factor_code.TabIndex = 482
        Me.factor_code.TabStop = False
        '
        'main_Panel
        '
        Me.main_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.main_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.main_Panel.Controls.Add(Label18)
        Me.main_Panel.Controls.Add(Label17)
        Me.main_Panel.Controls.Add(Label16)
        Me.main_Panel.Controls.Add(Label15)
        Me.main_Panel.Controls.Add(Label14)
        Me.main_Panel.Controls.Add(Me.Button4)
        Me.main_Panel.Controls.Add(Me.TextBox1)
        Me.main_Panel.Controls.Add(Me.sarresid_date)
        Me.main_Panel.Controls.Add(Me.mablaq_cheque)
        Me.main_Panel.Controls.Add(Me.register_date_tb)
        Me.main_Panel.Controls.Add(Me.TextBox3)
        Me.main_Panel.Controls.Add(Me.Button3)
        Me.main_Panel.Controls.Add(Me.NumTextBox)
        Me.main_Panel.Controls.Add(NumLabel)
        Me.main_Panel.Controls.Add(Me.Button2)
        Me.main_Panel.Controls.Add(Me.Label9)
        Me.main_Panel.Controls.Add(Label10)
        Me.main_Panel.Controls.Add(Me.account_num)
        Me.main_Panel.Controls.Add(Me.bank_name)
        Me.main_Panel.Controls.Add(Naqd_mablaqLabel)
        Me.main_Panel.Controls.Add(Label4)
        Me.main_Panel.Controls.Add(DateLabel)
        Me.main_Panel.Controls.Add(Me.Label3)
        Me.main_Panel.Enabled = False
        Me.main_Panel.Location = New System.Drawing.Point(5, 35)
        Me.main_Panel.Name = "main_Panel"
        Me.main_Panel.Size = New System.Drawing.Size(569, 271)
        Me.main_Panel.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(154, 122)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 22)
        Me.Button4.TabIndex = 552
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "desc", True))
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(16, 208)
        Me.TextBox1.MaxLength = 250
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(356, 52)
        Me.TextBox1.TabIndex = 4
        '
        'sarresid_date
        '
        Me.sarresid_date.BackColor = System.Drawing.Color.White
        Me.sarresid_date.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "sarresi_date", True))
        Me.sarresid_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sarresid_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sarresid_date.Location = New System.Drawing.Point(201, 123)
        Me.sarresid_date.Mask = "0000/99/99"
        Me.sarresid_date.Name = "sarresid_date"
        Me.sarresid_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.sarresid_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sarresid_date.Size = New System.Drawing.Size(171, 22)
        Me.sarresid_date.TabIndex = 1
        Me.sarresid_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sarresid_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'mablaq_cheque
        '
        Me.mablaq_cheque.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Out_cheque_khodemanBindingSource, "cheq_mablaq", True))
        Me.mablaq_cheque.DataType = GetType(Double)
        Me.mablaq_cheque.DisableOnNoData = False
        Me.mablaq_cheque.DisplayFormat.CustomFormat = "c0"
        Me.mablaq_cheque.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mablaq_cheque.EditFormat.CustomFormat = "c0"
        Me.mablaq_cheque.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mablaq_cheque.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mablaq_cheque.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.mablaq_cheque.Location = New System.Drawing.Point(201, 179)
        Me.mablaq_cheque.Margin = New System.Windows.Forms.Padding(4)
        Me.mablaq_cheque.Name = "mablaq_cheque"
        Me.mablaq_cheque.NullText = "0"
        Me.mablaq_cheque.Size = New System.Drawing.Size(171, 23)
        Me.mablaq_cheque.TabIndex = 3
        Me.mablaq_cheque.Tag = Nothing
        '
        'register_date_tb
        '
        Me.register_date_tb.BackColor = System.Drawing.Color.White
        Me.register_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "sodoor_date", True))
        Me.register_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.register_date_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.register_date_tb.Location = New System.Drawing.Point(201, 96)
        Me.register_date_tb.Mask = "0000/99/99"
        Me.register_date_tb.Name = "register_date_tb"
        Me.register_date_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.register_date_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.register_date_tb.Size = New System.Drawing.Size(171, 22)
        Me.register_date_tb.TabIndex = 0
        Me.register_date_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.register_date_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "cheq_paper_serial", True))
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(201, 150)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(171, 22)
        Me.TextBox3.TabIndex = 2
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(128, 39)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 22)
        Me.Button3.TabIndex = 551
        Me.Button3.TabStop = False
        Me.Button3.Text = "تعریف بانک"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(202, 9)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(170, 22)
        Me.NumTextBox.TabIndex = 544
        Me.NumTextBox.TabStop = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(377, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 22)
        Me.Button2.TabIndex = 548
        Me.Button2.TabStop = False
        Me.Button2.Text = "نام بانک: F9"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(377, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(93, 14)
        Me.Label9.TabIndex = 536
        Me.Label9.Text = "شماره برگه چک:"
        '
        'account_num
        '
        Me.account_num.BackColor = System.Drawing.Color.LightSteelBlue
        Me.account_num.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "hesab_shomareh", True))
        Me.account_num.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.account_num.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.account_num.Location = New System.Drawing.Point(201, 67)
        Me.account_num.Name = "account_num"
        Me.account_num.ReadOnly = True
        Me.account_num.Size = New System.Drawing.Size(171, 23)
        Me.account_num.TabIndex = 547
        Me.account_num.TabStop = False
        '
        'bank_name
        '
        Me.bank_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "bank_name", True))
        Me.bank_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bank_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_name.Location = New System.Drawing.Point(201, 38)
        Me.bank_name.Name = "bank_name"
        Me.bank_name.ReadOnly = True
        Me.bank_name.Size = New System.Drawing.Size(171, 23)
        Me.bank_name.TabIndex = 546
        Me.bank_name.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(377, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(54, 14)
        Me.Label3.TabIndex = 540
        Me.Label3.Text = "توضیحات:"
        '
        'status_textbox
        '
        Me.status_textbox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.status_textbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "status", True))
        Me.status_textbox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status_textbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.status_textbox.Location = New System.Drawing.Point(590, 200)
        Me.status_textbox.Name = "status_textbox"
        Me.status_textbox.ReadOnly = True
        Me.status_textbox.Size = New System.Drawing.Size(61, 23)
        Me.status_textbox.TabIndex = 550
        Me.status_textbox.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.System_timeLabel1)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.System_dateLabel1)
        Me.Panel1.Controls.Add(Me.Operator_numLabel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 481)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(579, 26)
        Me.Panel1.TabIndex = 529
        '
        'Label13
        '
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "sanad_numm", True))
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(407, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 23)
        Me.Label13.TabIndex = 631
        Me.Label13.Text = "-"
        '
        'bank_code
        '
        Me.bank_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "bank_code", True))
        Me.bank_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_code.Location = New System.Drawing.Point(590, 143)
        Me.bank_code.Name = "bank_code"
        Me.bank_code.ReadOnly = True
        Me.bank_code.Size = New System.Drawing.Size(61, 22)
        Me.bank_code.TabIndex = 533
        Me.bank_code.TabStop = False
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.CountItemFormat = "از {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.m_2_1_3_3, Me.ToolStripSeparator1, Me.m_2_1_3_2, Me.ToolStripSeparator2, Me.m_2_1_3_1, Me.ToolStripSeparator9, Me.save_button, Me.ToolStripSeparator3, Me.cancel_button, Me.ToolStripSeparator5, Me.print_button, Me.ToolStripSeparator4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(579, 34)
        Me.BindingNavigator1.TabIndex = 622
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'm_2_1_3_3
        '
        Me.m_2_1_3_3.Image = CType(resources.GetObject("m_2_1_3_3.Image"), System.Drawing.Image)
        Me.m_2_1_3_3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_3_3.Name = "m_2_1_3_3"
        Me.m_2_1_3_3.Size = New System.Drawing.Size(86, 31)
        Me.m_2_1_3_3.Text = "چک جدید F2"
        Me.m_2_1_3_3.ToolTipText = "ثبت اطلاعات جدید"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'm_2_1_3_2
        '
        Me.m_2_1_3_2.Image = CType(resources.GetObject("m_2_1_3_2.Image"), System.Drawing.Image)
        Me.m_2_1_3_2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_3_2.Name = "m_2_1_3_2"
        Me.m_2_1_3_2.Size = New System.Drawing.Size(71, 31)
        Me.m_2_1_3_2.Text = "اصلاح F3"
        Me.m_2_1_3_2.ToolTipText = "اصلاح اطلاعات سند انتخاب شده"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'm_2_1_3_1
        '
        Me.m_2_1_3_1.Image = CType(resources.GetObject("m_2_1_3_1.Image"), System.Drawing.Image)
        Me.m_2_1_3_1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_3_1.Name = "m_2_1_3_1"
        Me.m_2_1_3_1.Size = New System.Drawing.Size(67, 31)
        Me.m_2_1_3_1.Text = "حذف F4"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 34)
        '
        'save_button
        '
        Me.save_button.Enabled = False
        Me.save_button.Image = CType(resources.GetObject("save_button.Image"), System.Drawing.Image)
        Me.save_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_button.Name = "save_button"
        Me.save_button.Size = New System.Drawing.Size(69, 31)
        Me.save_button.Text = "ذخیره F5"
        Me.save_button.ToolTipText = "ذخیره اطلاعات وارد شده در حافظه"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 34)
        '
        'cancel_button
        '
        Me.cancel_button.Enabled = False
        Me.cancel_button.Image = CType(resources.GetObject("cancel_button.Image"), System.Drawing.Image)
        Me.cancel_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.Size = New System.Drawing.Size(79, 31)
        Me.cancel_button.Text = "انصراف F6"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 34)
        '
        'print_button
        '
        Me.print_button.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GggToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolStripMenuItem1, Me.چاپرسیدToolStripMenuItem})
        Me.print_button.Image = CType(resources.GetObject("print_button.Image"), System.Drawing.Image)
        Me.print_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(75, 31)
        Me.print_button.Text = "چاپ  F7"
        '
        'GggToolStripMenuItem
        '
        Me.GggToolStripMenuItem.Name = "GggToolStripMenuItem"
        Me.GggToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
        Me.GggToolStripMenuItem.Tag = "1"
        Me.GggToolStripMenuItem.Text = "چاپ لیست چک های پرداختی به مشتری بر اساس تاریخ"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(331, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(334, 22)
        Me.ToolStripMenuItem1.Tag = "21"
        Me.ToolStripMenuItem1.Text = "چاپ سند حسابداری "
        '
        'چاپرسیدToolStripMenuItem
        '
        Me.چاپرسیدToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپرسیدToolStripMenuItem.Name = "چاپرسیدToolStripMenuItem"
        Me.چاپرسیدToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
        Me.چاپرسیدToolStripMenuItem.Tag = "22"
        Me.چاپرسیدToolStripMenuItem.Text = "چاپ رسید چک پرداختی"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 34)
        '
        'status_code
        '
        Me.status_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.status_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "status_code", True))
        Me.status_code.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.status_code.Location = New System.Drawing.Point(590, 170)
        Me.status_code.Name = "status_code"
        Me.status_code.ReadOnly = True
        Me.status_code.Size = New System.Drawing.Size(61, 23)
        Me.status_code.TabIndex = 625
        '
        'Out_cheque_khodemanTableAdapter
        '
        Me.Out_cheque_khodemanTableAdapter.ClearBeforeFill = True
        '
        'BankinfoBindingSource
        '
        Me.BankinfoBindingSource.DataMember = "bank_info"
        Me.BankinfoBindingSource.DataSource = Me.Cyvoro
        '
        'Bank_infoTableAdapter
        '
        Me.Bank_infoTableAdapter.ClearBeforeFill = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(5, 1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 32)
        Me.Button8.TabIndex = 836
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'cheque_out_mine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(579, 507)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.status_code)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.bank_code)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.main_Panel)
        Me.Controls.Add(Me.status_textbox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.factor_code)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Moshtari_codeLabel)
        Me.Controls.Add(Me.Moshtari_codeTextBox)
        Me.Controls.Add(Me.Moshtari_nameTextBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cheque_out_mine"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پرداخت چک های خودمان بایت برداشت از حساب"
        CType(Me.Out_cheque_khodemanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.main_Panel.ResumeLayout(False)
        Me.main_Panel.PerformLayout()
        CType(Me.mablaq_cheque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BankinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Moshtari_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Moshtari_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents BankinfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bank_infoTableAdapter As zaltatra.cyvoroTableAdapters.bank_infoTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents factor_code As System.Windows.Forms.TextBox
    Friend WithEvents Out_cheque_khodemanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Out_cheque_khodemanTableAdapter As zaltatra.cyvoroTableAdapters.out_cheque_khodemanTableAdapter
    Friend WithEvents main_Panel As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents account_num As System.Windows.Forms.TextBox
    Friend WithEvents bank_name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bank_code As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_3_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_3_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_3_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents status_textbox As System.Windows.Forms.TextBox
    Friend WithEvents status_code As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents sarresid_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mablaq_cheque As C1.Win.C1Input.C1TextBox
    Friend WithEvents register_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents print_button As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents GggToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپرسیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
