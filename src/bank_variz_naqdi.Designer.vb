<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bank_variz_naqdi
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
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim NumLabel As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(bank_variz_naqdi))
        Me.System_timeLabel1 = New System.Windows.Forms.Label
        Me.Bank_variz_naqdiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro
        Me.Operator_numLabel1 = New System.Windows.Forms.Label
        Me.System_dateLabel1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.account_num = New System.Windows.Forms.TextBox
        Me.bank_name = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.bank_code = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.sanad_numm_lbl = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.VarizTextBox = New C1.Win.C1Input.C1TextBox
        Me.take_date_tb = New System.Windows.Forms.MaskedTextBox
        Me.sandoq_name = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.descTextEdit5 = New System.Windows.Forms.TextBox
        Me.tavassot_TextEdit4 = New System.Windows.Forms.TextBox
        Me.fish_numTextEdit3 = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.m_2_4_3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.m_2_4_2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.m_2_4_1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.save_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cancel_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.print_button = New System.Windows.Forms.ToolStripDropDownButton
        Me.GggToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.چاپرسیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.sandoq_code = New System.Windows.Forms.TextBox
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.Bank_variz_naqdiTableAdapter = New zaltatra.cyvoroTableAdapters.bank_variz_naqdiTableAdapter
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Label7 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        NumLabel = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        CType(Me.Bank_variz_naqdiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.VarizTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Location = New System.Drawing.Point(93, 5)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 365
        Label7.Text = "زمان:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Location = New System.Drawing.Point(231, 4)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(32, 13)
        Label5.TabIndex = 363
        Label5.Text = "تاریخ:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Location = New System.Drawing.Point(392, 4)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 361
        Label6.Text = "نام کاربر:"
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.BackColor = System.Drawing.Color.Transparent
        NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        NumLabel.Location = New System.Drawing.Point(496, 8)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(55, 14)
        NumLabel.TabIndex = 83
        NumLabel.Text = "کد سند :"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label8.Location = New System.Drawing.Point(496, 64)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(83, 14)
        Label8.TabIndex = 490
        Label8.Text = "شماره حساب:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(741, 101)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(45, 13)
        Label1.TabIndex = 483
        Label1.Text = "کد بانک:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(741, 129)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(59, 13)
        Label11.TabIndex = 614
        Label11.Text = "کد صندوق:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(543, 4)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(89, 13)
        Label13.TabIndex = 634
        Label13.Text = "ش سند اتوماتیک:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label14.ForeColor = System.Drawing.Color.Maroon
        Label14.Location = New System.Drawing.Point(310, 122)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(14, 14)
        Label14.TabIndex = 625
        Label14.Text = "*"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label15.ForeColor = System.Drawing.Color.Maroon
        Label15.Location = New System.Drawing.Point(310, 149)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(14, 14)
        Label15.TabIndex = 626
        Label15.Text = "*"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label16.ForeColor = System.Drawing.Color.Maroon
        Label16.Location = New System.Drawing.Point(308, 37)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(14, 14)
        Label16.TabIndex = 627
        Label16.Text = "*"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label17.ForeColor = System.Drawing.Color.Maroon
        Label17.Location = New System.Drawing.Point(260, 92)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(14, 14)
        Label17.TabIndex = 628
        Label17.Text = "*"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "edit_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(12, 2)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(75, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
        '
        'Bank_variz_naqdiBindingSource
        '
        Me.Bank_variz_naqdiBindingSource.DataMember = "bank_variz_naqdi"
        Me.Bank_variz_naqdiBindingSource.DataSource = Me.Cyvoro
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
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Location = New System.Drawing.Point(269, 3)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(117, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "edit_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(128, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(97, 22)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(496, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(107, 14)
        Me.Label4.TabIndex = 516
        Me.Label4.Text = "شماره فیش واریزی:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(496, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(39, 14)
        Me.Label2.TabIndex = 514
        Me.Label2.Text = "توسط:"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(491, 33)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(82, 22)
        Me.Button3.TabIndex = 512
        Me.Button3.Text = "نام بانک: F8"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'account_num
        '
        Me.account_num.BackColor = System.Drawing.Color.LightSteelBlue
        Me.account_num.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "account_number", True))
        Me.account_num.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.account_num.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.account_num.Location = New System.Drawing.Point(328, 61)
        Me.account_num.Name = "account_num"
        Me.account_num.ReadOnly = True
        Me.account_num.Size = New System.Drawing.Size(159, 22)
        Me.account_num.TabIndex = 510
        Me.account_num.TabStop = False
        '
        'bank_name
        '
        Me.bank_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "bank_name", True))
        Me.bank_name.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_name.Location = New System.Drawing.Point(328, 32)
        Me.bank_name.Name = "bank_name"
        Me.bank_name.ReadOnly = True
        Me.bank_name.Size = New System.Drawing.Size(159, 22)
        Me.bank_name.TabIndex = 509
        Me.bank_name.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(496, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(89, 14)
        Me.Label10.TabIndex = 507
        Me.Label10.Text = "مبلغ واریز شده :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(496, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(57, 14)
        Me.Label12.TabIndex = 504
        Me.Label12.Text = "تاریخ واریز:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(496, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(88, 14)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "بابت / توضیحات:"
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(425, 5)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(62, 22)
        Me.NumTextBox.TabIndex = 84
        Me.NumTextBox.TabStop = False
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
        Me.DataGridView1.Location = New System.Drawing.Point(6, 300)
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
        Me.DataGridView1.Size = New System.Drawing.Size(636, 167)
        Me.DataGridView1.TabIndex = 481
        Me.DataGridView1.TabStop = False
        '
        'bank_code
        '
        Me.bank_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "bank_code", True))
        Me.bank_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_code.Location = New System.Drawing.Point(691, 98)
        Me.bank_code.Name = "bank_code"
        Me.bank_code.ReadOnly = True
        Me.bank_code.Size = New System.Drawing.Size(44, 22)
        Me.bank_code.TabIndex = 482
        Me.bank_code.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Me.sanad_numm_lbl)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.System_timeLabel1)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.System_dateLabel1)
        Me.Panel1.Controls.Add(Me.Operator_numLabel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 498)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(648, 26)
        Me.Panel1.TabIndex = 1
        '
        'sanad_numm_lbl
        '
        Me.sanad_numm_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "sanad_numm", True))
        Me.sanad_numm_lbl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sanad_numm_lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sanad_numm_lbl.Location = New System.Drawing.Point(468, 3)
        Me.sanad_numm_lbl.Name = "sanad_numm_lbl"
        Me.sanad_numm_lbl.Size = New System.Drawing.Size(65, 23)
        Me.sanad_numm_lbl.TabIndex = 635
        Me.sanad_numm_lbl.Text = "-"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Label17)
        Me.Panel4.Controls.Add(Label16)
        Me.Panel4.Controls.Add(Label15)
        Me.Panel4.Controls.Add(Label14)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.VarizTextBox)
        Me.Panel4.Controls.Add(Me.take_date_tb)
        Me.Panel4.Controls.Add(Me.sandoq_name)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.descTextEdit5)
        Me.Panel4.Controls.Add(Me.tavassot_TextEdit4)
        Me.Panel4.Controls.Add(Me.fish_numTextEdit3)
        Me.Panel4.Controls.Add(Me.NumTextBox)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(NumLabel)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Label8)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.account_num)
        Me.Panel4.Controls.Add(Me.bank_name)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Enabled = False
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Panel4.Location = New System.Drawing.Point(6, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(636, 264)
        Me.Panel4.TabIndex = 0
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
        Me.Button4.Location = New System.Drawing.Point(280, 89)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 22)
        Me.Button4.TabIndex = 623
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'VarizTextBox
        '
        Me.VarizTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Bank_variz_naqdiBindingSource, "variz_mblaq", True))
        Me.VarizTextBox.DataType = GetType(Double)
        Me.VarizTextBox.DisableOnNoData = False
        Me.VarizTextBox.DisplayFormat.CustomFormat = "c0"
        Me.VarizTextBox.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VarizTextBox.EditFormat.CustomFormat = "c0"
        Me.VarizTextBox.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VarizTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.VarizTextBox.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.VarizTextBox.Location = New System.Drawing.Point(328, 143)
        Me.VarizTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VarizTextBox.Name = "VarizTextBox"
        Me.VarizTextBox.NullText = "0"
        Me.VarizTextBox.Size = New System.Drawing.Size(159, 22)
        Me.VarizTextBox.TabIndex = 2
        Me.VarizTextBox.Tag = Nothing
        '
        'take_date_tb
        '
        Me.take_date_tb.BackColor = System.Drawing.Color.White
        Me.take_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "variz_date", True))
        Me.take_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.take_date_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.take_date_tb.Location = New System.Drawing.Point(328, 89)
        Me.take_date_tb.Mask = "0000/99/99"
        Me.take_date_tb.Name = "take_date_tb"
        Me.take_date_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.take_date_tb.Size = New System.Drawing.Size(159, 22)
        Me.take_date_tb.TabIndex = 0
        Me.take_date_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'sandoq_name
        '
        Me.sandoq_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "sandoq_name", True))
        Me.sandoq_name.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sandoq_name.Location = New System.Drawing.Point(328, 226)
        Me.sandoq_name.Name = "sandoq_name"
        Me.sandoq_name.ReadOnly = True
        Me.sandoq_name.Size = New System.Drawing.Size(159, 22)
        Me.sandoq_name.TabIndex = 616
        Me.sandoq_name.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(496, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(105, 14)
        Me.Label9.TabIndex = 615
        Me.Label9.Text = "برداشت از صندوق :"
        '
        'descTextEdit5
        '
        Me.descTextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "desc", True))
        Me.descTextEdit5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.descTextEdit5.Location = New System.Drawing.Point(7, 199)
        Me.descTextEdit5.Name = "descTextEdit5"
        Me.descTextEdit5.Size = New System.Drawing.Size(480, 22)
        Me.descTextEdit5.TabIndex = 4
        '
        'tavassot_TextEdit4
        '
        Me.tavassot_TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "tavasoot", True))
        Me.tavassot_TextEdit4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tavassot_TextEdit4.Location = New System.Drawing.Point(328, 171)
        Me.tavassot_TextEdit4.Name = "tavassot_TextEdit4"
        Me.tavassot_TextEdit4.Size = New System.Drawing.Size(159, 22)
        Me.tavassot_TextEdit4.TabIndex = 3
        '
        'fish_numTextEdit3
        '
        Me.fish_numTextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "fish_number", True))
        Me.fish_numTextEdit3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.fish_numTextEdit3.Location = New System.Drawing.Point(328, 116)
        Me.fish_numTextEdit3.Name = "fish_numTextEdit3"
        Me.fish_numTextEdit3.Size = New System.Drawing.Size(159, 22)
        Me.fish_numTextEdit3.TabIndex = 1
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.m_2_4_3, Me.ToolStripSeparator1, Me.m_2_4_2, Me.ToolStripSeparator2, Me.m_2_4_1, Me.ToolStripSeparator9, Me.save_button, Me.ToolStripSeparator3, Me.cancel_button, Me.ToolStripSeparator4, Me.print_button, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(648, 34)
        Me.BindingNavigator1.TabIndex = 612
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'm_2_4_3
        '
        Me.m_2_4_3.Image = CType(resources.GetObject("m_2_4_3.Image"), System.Drawing.Image)
        Me.m_2_4_3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_4_3.Name = "m_2_4_3"
        Me.m_2_4_3.Size = New System.Drawing.Size(106, 31)
        Me.m_2_4_3.Text = "  واریزی جدید F2"
        Me.m_2_4_3.ToolTipText = "ثبت اطلاعات جدید"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'm_2_4_2
        '
        Me.m_2_4_2.Image = CType(resources.GetObject("m_2_4_2.Image"), System.Drawing.Image)
        Me.m_2_4_2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_4_2.Name = "m_2_4_2"
        Me.m_2_4_2.Size = New System.Drawing.Size(71, 31)
        Me.m_2_4_2.Text = "اصلاح F3"
        Me.m_2_4_2.ToolTipText = "اصلاح اطلاعات سند انتخاب شده"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'm_2_4_1
        '
        Me.m_2_4_1.Image = CType(resources.GetObject("m_2_4_1.Image"), System.Drawing.Image)
        Me.m_2_4_1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_4_1.Name = "m_2_4_1"
        Me.m_2_4_1.Size = New System.Drawing.Size(67, 31)
        Me.m_2_4_1.Text = "حذف F4"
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 34)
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
        Me.GggToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GggToolStripMenuItem.Name = "GggToolStripMenuItem"
        Me.GggToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.GggToolStripMenuItem.Tag = "1"
        Me.GggToolStripMenuItem.Text = "چاپ لیست واریزی ها به بانک بر اساس تاریخ"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(294, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(297, 22)
        Me.ToolStripMenuItem1.Tag = "21"
        Me.ToolStripMenuItem1.Text = "چاپ سند حسابداری "
        '
        'چاپرسیدToolStripMenuItem
        '
        Me.چاپرسیدToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.چاپرسیدToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپرسیدToolStripMenuItem.Name = "چاپرسیدToolStripMenuItem"
        Me.چاپرسیدToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.چاپرسیدToolStripMenuItem.Tag = "22"
        Me.چاپرسیدToolStripMenuItem.Text = "چاپ رسید واریزی"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 34)
        '
        'sandoq_code
        '
        Me.sandoq_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_variz_naqdiBindingSource, "sandoq_code", True))
        Me.sandoq_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sandoq_code.Location = New System.Drawing.Point(691, 126)
        Me.sandoq_code.Name = "sandoq_code"
        Me.sandoq_code.ReadOnly = True
        Me.sandoq_code.Size = New System.Drawing.Size(44, 22)
        Me.sandoq_code.TabIndex = 613
        Me.sandoq_code.TabStop = False
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.AutoSize = False
        Me.BindingNavigator2.BindingSource = Me.Bank_variz_naqdiBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator2.CountItemFormat = "از  {0}"
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigator2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator10, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator3, Me.ToolStripLabel3, Me.ToolStripSeparator12, Me.ToolStripButton2, Me.ToolStripSeparator13, Me.ToolStripButton3, Me.ToolStripSeparator11})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 472)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator2.Size = New System.Drawing.Size(648, 26)
        Me.BindingNavigator2.TabIndex = 645
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(41, 23)
        Me.BindingNavigatorCountItem.Text = "از  {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "تعداد کل از جز"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 26)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(51, 23)
        Me.BindingNavigatorMoveFirstItem.Text = "اولین"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(52, 23)
        Me.BindingNavigatorMovePreviousItem.Text = "قبلی"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 26)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 22)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 26)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(53, 23)
        Me.BindingNavigatorMoveNextItem.Text = "بعدی"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(55, 23)
        Me.BindingNavigatorMoveLastItem.Text = "آخرین"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Enabled = False
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(0, 23)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripButton2.Image = My.Resources.Resources.book1
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(148, 23)
        Me.ToolStripButton2.Text = "نمایش اسناد امروز  F11"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 26)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToolStripButton3.Image = My.Resources.Resources.report
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(142, 23)
        Me.ToolStripButton3.Text = "نمایش کلیه اسناد F12"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 26)
        '
        'Bank_variz_naqdiTableAdapter
        '
        Me.Bank_variz_naqdiTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(716, 193)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(52, 21)
        Me.TextBox1.TabIndex = 646
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(14, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 32)
        Me.Button8.TabIndex = 834
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'bank_variz_naqdi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(648, 524)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BindingNavigator2)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.sandoq_code)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.bank_code)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "bank_variz_naqdi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "واریز نقدی به بانک"
        CType(Me.Bank_variz_naqdiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.VarizTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents account_num As System.Windows.Forms.TextBox
    Friend WithEvents bank_name As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents bank_code As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BanknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VarizdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FishnumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VarizmblaqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents descTextEdit5 As System.Windows.Forms.TextBox
    Friend WithEvents tavassot_TextEdit4 As System.Windows.Forms.TextBox
    Friend WithEvents fish_numTextEdit3 As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_4_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_4_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_4_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents sandoq_code As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_name As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents sanad_numm_lbl As System.Windows.Forms.Label
    Friend WithEvents take_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents VarizTextBox As C1.Win.C1Input.C1TextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Bank_variz_naqdiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bank_variz_naqdiTableAdapter As zaltatra.cyvoroTableAdapters.bank_variz_naqdiTableAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents print_button As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپرسیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GggToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
