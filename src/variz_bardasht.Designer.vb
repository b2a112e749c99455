<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class variz_bardasht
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
        Dim NumLabel As System.Windows.Forms.Label
        Dim Account_numLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim AmalkardLabel As System.Windows.Forms.Label
        Dim SerialLabel As System.Windows.Forms.Label
        Dim L_nameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(variz_bardasht))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.VarizLabel = New System.Windows.Forms.Label()
        Me.BardashtLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SerialTextBox = New C1.Win.C1Input.C1TextBox()
        Me.GivtakeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.sood_Button1 = New System.Windows.Forms.Button()
        Me.register_date_tb = New System.Windows.Forms.MaskedTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.NumLabel1 = New System.Windows.Forms.TextBox()
        Me.mojoodi_money = New C1.Win.C1Input.C1TextBox()
        Me.VarizTextBox = New C1.Win.C1Input.C1TextBox()
        Me.BardashtTextBox = New C1.Win.C1Input.C1TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.st_acc = New System.Windows.Forms.TextBox()
        Me.Account_numTextBox = New System.Windows.Forms.TextBox()
        Me.L_nameTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.sandoq_name = New System.Windows.Forms.TextBox()
        Me.AmalkardComboBox = New System.Windows.Forms.ComboBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_1_3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_1_2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_1_1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cancel_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.print_button = New System.Windows.Forms.ToolStripDropDownButton()
        Me.لیستکلاعضاءToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپرسیدواریزوبرداشتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.چاپرسیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.sandoq_code = New System.Windows.Forms.TextBox()
        Me.StiReport1 = New Stimulsoft.Report.StiReport()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.pic_Panel3 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Account_num_asli = New System.Windows.Forms.TextBox()
        Me.L_nameTextBoxasli = New System.Windows.Forms.TextBox()
        Me.GivtakeTableAdapter = New zaltatra.cyvoroTableAdapters.givtakeTableAdapter()
        Me.Customer_listBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Customer_listTableAdapter = New zaltatra.cyvoroTableAdapters.customer_listTableAdapter()
        Me.Button8 = New System.Windows.Forms.Button()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        NumLabel = New System.Windows.Forms.Label()
        Account_numLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        AmalkardLabel = New System.Windows.Forms.Label()
        SerialLabel = New System.Windows.Forms.Label()
        L_nameLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SerialTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GivtakeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mojoodi_money, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VarizTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BardashtTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        Me.pic_Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Customer_listBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(102, 4)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 365
        Label7.Text = "زمان:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(267, 3)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(32, 13)
        Label5.TabIndex = 363
        Label5.Text = "تاریخ:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(496, 4)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 361
        Label6.Text = "نام کاربر:"
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        NumLabel.Location = New System.Drawing.Point(495, 61)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(71, 14)
        NumLabel.TabIndex = 0
        NumLabel.Text = "شماره سند:"
        '
        'Account_numLabel
        '
        Account_numLabel.AutoSize = True
        Account_numLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Account_numLabel.Location = New System.Drawing.Point(607, 7)
        Account_numLabel.Name = "Account_numLabel"
        Account_numLabel.Size = New System.Drawing.Size(83, 14)
        Account_numLabel.TabIndex = 2
        Account_numLabel.Text = "شماره حساب:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DateLabel.Location = New System.Drawing.Point(495, 88)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(55, 14)
        DateLabel.TabIndex = 6
        DateLabel.Text = "تاریخ ثبت:"
        '
        'AmalkardLabel
        '
        AmalkardLabel.AutoSize = True
        AmalkardLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        AmalkardLabel.Location = New System.Drawing.Point(495, 145)
        AmalkardLabel.Name = "AmalkardLabel"
        AmalkardLabel.Size = New System.Drawing.Size(46, 14)
        AmalkardLabel.TabIndex = 8
        AmalkardLabel.Text = "عملکرد:"
        '
        'SerialLabel
        '
        SerialLabel.AutoSize = True
        SerialLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        SerialLabel.Location = New System.Drawing.Point(495, 116)
        SerialLabel.Name = "SerialLabel"
        SerialLabel.Size = New System.Drawing.Size(68, 14)
        SerialLabel.TabIndex = 14
        SerialLabel.Text = "سریال برگه:"
        '
        'L_nameLabel
        '
        L_nameLabel.AutoSize = True
        L_nameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        L_nameLabel.Location = New System.Drawing.Point(399, 7)
        L_nameLabel.Name = "L_nameLabel"
        L_nameLabel.Size = New System.Drawing.Size(103, 14)
        L_nameLabel.TabIndex = 15
        L_nameLabel.Text = "نام و نام خانوادگی:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label1.Location = New System.Drawing.Point(495, 202)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(90, 14)
        Label1.TabIndex = 19
        Label1.Text = "موجودی حساب:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label9.Location = New System.Drawing.Point(838, 152)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(59, 13)
        Label9.TabIndex = 571
        Label9.Text = "کد صندوق:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label8.Location = New System.Drawing.Point(495, 229)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(164, 14)
        Label8.TabIndex = 569
        Label8.Text = "واریز / برداشت شود به صندوق:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label4.Location = New System.Drawing.Point(495, 254)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(54, 14)
        Label4.TabIndex = 574
        Label4.Text = "توضیحات:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label3.Location = New System.Drawing.Point(103, 7)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(85, 14)
        Label3.TabIndex = 584
        Label3.Text = "وضعیت حساب:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label11.Location = New System.Drawing.Point(838, 176)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(83, 14)
        Label11.TabIndex = 651
        Label11.Text = "شماره حساب:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(838, 204)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(76, 14)
        Label2.TabIndex = 653
        Label2.Text = "نام خانوادگی:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(619, 4)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(89, 13)
        Label10.TabIndex = 630
        Label10.Text = "ش سند اتوماتیک:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label14.ForeColor = System.Drawing.Color.Maroon
        Label14.Location = New System.Drawing.Point(180, 117)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(155, 13)
        Label14.TabIndex = 648
        Label14.Text = "نکته: سریال برگه حتما عدد باشد"
        '
        'VarizLabel
        '
        Me.VarizLabel.AutoSize = True
        Me.VarizLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.VarizLabel.Location = New System.Drawing.Point(495, 172)
        Me.VarizLabel.Name = "VarizLabel"
        Me.VarizLabel.Size = New System.Drawing.Size(86, 14)
        Me.VarizLabel.TabIndex = 10
        Me.VarizLabel.Text = "مبلغ واریز نقدی:"
        '
        'BardashtLabel
        '
        Me.BardashtLabel.AutoSize = True
        Me.BardashtLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BardashtLabel.Location = New System.Drawing.Point(495, 171)
        Me.BardashtLabel.Name = "BardashtLabel"
        Me.BardashtLabel.Size = New System.Drawing.Size(106, 14)
        Me.BardashtLabel.TabIndex = 12
        Me.BardashtLabel.Text = "مبلغ برداشت نقدی:"
        Me.BardashtLabel.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.SerialTextBox)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Me.sood_Button1)
        Me.GroupBox1.Controls.Add(Me.register_date_tb)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.NumLabel1)
        Me.GroupBox1.Controls.Add(NumLabel)
        Me.GroupBox1.Controls.Add(Me.mojoodi_money)
        Me.GroupBox1.Controls.Add(Me.VarizTextBox)
        Me.GroupBox1.Controls.Add(Me.BardashtTextBox)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.sandoq_name)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.AmalkardComboBox)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(DateLabel)
        Me.GroupBox1.Controls.Add(AmalkardLabel)
        Me.GroupBox1.Controls.Add(Me.VarizLabel)
        Me.GroupBox1.Controls.Add(Me.BardashtLabel)
        Me.GroupBox1.Controls.Add(SerialLabel)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(2, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 356)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'SerialTextBox
        '
        Me.SerialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GivtakeBindingSource, "serial", True))
        Me.SerialTextBox.DataType = GetType(Integer)
        Me.SerialTextBox.DisableOnNoData = False
        Me.SerialTextBox.DisplayFormat.CustomFormat = "n0"
        Me.SerialTextBox.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SerialTextBox.EditFormat.CustomFormat = "n0"
        Me.SerialTextBox.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SerialTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SerialTextBox.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.SerialTextBox.Location = New System.Drawing.Point(340, 112)
        Me.SerialTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SerialTextBox.Name = "SerialTextBox"
        Me.SerialTextBox.NullText = "0"
        Me.SerialTextBox.Size = New System.Drawing.Size(148, 23)
        Me.SerialTextBox.TabIndex = 1
        Me.SerialTextBox.Tag = Nothing
        '
        'GivtakeBindingSource
        '
        Me.GivtakeBindingSource.DataMember = "givtake"
        Me.GivtakeBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'sood_Button1
        '
        Me.sood_Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sood_Button1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.sood_Button1.FlatAppearance.BorderSize = 2
        Me.sood_Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.sood_Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sood_Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.sood_Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sood_Button1.Location = New System.Drawing.Point(259, 141)
        Me.sood_Button1.Name = "sood_Button1"
        Me.sood_Button1.Size = New System.Drawing.Size(74, 22)
        Me.sood_Button1.TabIndex = 646
        Me.sood_Button1.TabStop = False
        Me.sood_Button1.Text = "محاسبه سود"
        Me.sood_Button1.UseVisualStyleBackColor = True
        Me.sood_Button1.Visible = False
        '
        'register_date_tb
        '
        Me.register_date_tb.BackColor = System.Drawing.Color.White
        Me.register_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "date", True))
        Me.register_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.register_date_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.register_date_tb.Location = New System.Drawing.Point(341, 85)
        Me.register_date_tb.Mask = "0000/99/99"
        Me.register_date_tb.Name = "register_date_tb"
        Me.register_date_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.register_date_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.register_date_tb.Size = New System.Drawing.Size(147, 22)
        Me.register_date_tb.TabIndex = 0
        Me.register_date_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.register_date_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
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
        Me.Button4.Location = New System.Drawing.Point(293, 85)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 22)
        Me.Button4.TabIndex = 645
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'NumLabel1
        '
        Me.NumLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "num", True))
        Me.NumLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumLabel1.Location = New System.Drawing.Point(341, 57)
        Me.NumLabel1.MaxLength = 50
        Me.NumLabel1.Name = "NumLabel1"
        Me.NumLabel1.ReadOnly = True
        Me.NumLabel1.Size = New System.Drawing.Size(147, 22)
        Me.NumLabel1.TabIndex = 0
        Me.NumLabel1.TabStop = False
        Me.NumLabel1.Text = "-"
        '
        'mojoodi_money
        '
        Me.mojoodi_money.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GivtakeBindingSource, "mandeh_hesab", True))
        Me.mojoodi_money.DataType = GetType(Double)
        Me.mojoodi_money.DisableOnNoData = False
        Me.mojoodi_money.DisplayFormat.CustomFormat = "c0"
        Me.mojoodi_money.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mojoodi_money.EditFormat.CustomFormat = "c0"
        Me.mojoodi_money.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mojoodi_money.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mojoodi_money.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.mojoodi_money.Location = New System.Drawing.Point(340, 198)
        Me.mojoodi_money.Margin = New System.Windows.Forms.Padding(4)
        Me.mojoodi_money.Name = "mojoodi_money"
        Me.mojoodi_money.NullText = "0"
        Me.mojoodi_money.ReadOnly = True
        Me.mojoodi_money.Size = New System.Drawing.Size(148, 23)
        Me.mojoodi_money.TabIndex = 644
        Me.mojoodi_money.TabStop = False
        Me.mojoodi_money.Tag = Nothing
        '
        'VarizTextBox
        '
        Me.VarizTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GivtakeBindingSource, "daryaft_sum", True))
        Me.VarizTextBox.DataType = GetType(Double)
        Me.VarizTextBox.DisableOnNoData = False
        Me.VarizTextBox.DisplayFormat.CustomFormat = "c0"
        Me.VarizTextBox.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VarizTextBox.EditFormat.CustomFormat = "c0"
        Me.VarizTextBox.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VarizTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.VarizTextBox.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.VarizTextBox.Location = New System.Drawing.Point(340, 168)
        Me.VarizTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VarizTextBox.Name = "VarizTextBox"
        Me.VarizTextBox.NullText = "0"
        Me.VarizTextBox.Size = New System.Drawing.Size(148, 23)
        Me.VarizTextBox.TabIndex = 3
        Me.VarizTextBox.Tag = Nothing
        '
        'BardashtTextBox
        '
        Me.BardashtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GivtakeBindingSource, "pardakht_sum", True))
        Me.BardashtTextBox.DataType = GetType(Double)
        Me.BardashtTextBox.DisableOnNoData = False
        Me.BardashtTextBox.DisplayFormat.CustomFormat = "c0"
        Me.BardashtTextBox.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.BardashtTextBox.EditFormat.CustomFormat = "c0"
        Me.BardashtTextBox.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.BardashtTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BardashtTextBox.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.BardashtTextBox.Location = New System.Drawing.Point(340, 168)
        Me.BardashtTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BardashtTextBox.Name = "BardashtTextBox"
        Me.BardashtTextBox.NullText = "0"
        Me.BardashtTextBox.Size = New System.Drawing.Size(148, 23)
        Me.BardashtTextBox.TabIndex = 585
        Me.BardashtTextBox.Tag = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.st_acc)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Account_numLabel)
        Me.Panel1.Controls.Add(Me.Account_numTextBox)
        Me.Panel1.Controls.Add(L_nameLabel)
        Me.Panel1.Controls.Add(Me.L_nameTextBox)
        Me.Panel1.Location = New System.Drawing.Point(2, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(701, 31)
        Me.Panel1.TabIndex = 0
        '
        'st_acc
        '
        Me.st_acc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.st_acc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.st_acc.Location = New System.Drawing.Point(3, 4)
        Me.st_acc.MaxLength = 50
        Me.st_acc.Name = "st_acc"
        Me.st_acc.ReadOnly = True
        Me.st_acc.Size = New System.Drawing.Size(94, 22)
        Me.st_acc.TabIndex = 3
        Me.st_acc.TabStop = False
        Me.st_acc.Text = "-"
        '
        'Account_numTextBox
        '
        Me.Account_numTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Account_numTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Account_numTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Account_numTextBox.Location = New System.Drawing.Point(534, 4)
        Me.Account_numTextBox.Name = "Account_numTextBox"
        Me.Account_numTextBox.ReadOnly = True
        Me.Account_numTextBox.Size = New System.Drawing.Size(70, 22)
        Me.Account_numTextBox.TabIndex = 1
        Me.Account_numTextBox.TabStop = False
        Me.Account_numTextBox.Text = "-"
        '
        'L_nameTextBox
        '
        Me.L_nameTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.L_nameTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.L_nameTextBox.Location = New System.Drawing.Point(200, 4)
        Me.L_nameTextBox.MaxLength = 50
        Me.L_nameTextBox.Name = "L_nameTextBox"
        Me.L_nameTextBox.ReadOnly = True
        Me.L_nameTextBox.Size = New System.Drawing.Size(200, 22)
        Me.L_nameTextBox.TabIndex = 2
        Me.L_nameTextBox.TabStop = False
        Me.L_nameTextBox.Text = "-"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "desc", True))
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(27, 254)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(460, 45)
        Me.TextBox1.TabIndex = 6
        '
        'sandoq_name
        '
        Me.sandoq_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "sandoq_name", True))
        Me.sandoq_name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_name.Location = New System.Drawing.Point(339, 227)
        Me.sandoq_name.MaxLength = 50
        Me.sandoq_name.Name = "sandoq_name"
        Me.sandoq_name.ReadOnly = True
        Me.sandoq_name.Size = New System.Drawing.Size(149, 21)
        Me.sandoq_name.TabIndex = 10
        Me.sandoq_name.TabStop = False
        '
        'AmalkardComboBox
        '
        Me.AmalkardComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "amalkard", True))
        Me.AmalkardComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AmalkardComboBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AmalkardComboBox.FormattingEnabled = True
        Me.AmalkardComboBox.Items.AddRange(New Object() {"واریز", "برداشت"})
        Me.AmalkardComboBox.Location = New System.Drawing.Point(341, 141)
        Me.AmalkardComboBox.Name = "AmalkardComboBox"
        Me.AmalkardComboBox.Size = New System.Drawing.Size(147, 22)
        Me.AmalkardComboBox.TabIndex = 2
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.CountItemFormat = "از {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.m_2_1_1_3, Me.ToolStripSeparator1, Me.m_2_1_1_2, Me.ToolStripSeparator7, Me.m_2_1_1_1, Me.ToolStripSeparator2, Me.save_butt, Me.ToolStripSeparator3, Me.cancel_butt, Me.ToolStripSeparator6, Me.print_button, Me.ToolStripSeparator4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(709, 37)
        Me.BindingNavigator1.TabIndex = 5
        Me.BindingNavigator1.TabStop = True
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'm_2_1_1_3
        '
        Me.m_2_1_1_3.Image = CType(resources.GetObject("m_2_1_1_3.Image"), System.Drawing.Image)
        Me.m_2_1_1_3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_1_3.Name = "m_2_1_1_3"
        Me.m_2_1_1_3.Size = New System.Drawing.Size(142, 34)
        Me.m_2_1_1_3.Text = "واریز و برداشت جدید F2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'm_2_1_1_2
        '
        Me.m_2_1_1_2.Image = CType(resources.GetObject("m_2_1_1_2.Image"), System.Drawing.Image)
        Me.m_2_1_1_2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_1_2.Name = "m_2_1_1_2"
        Me.m_2_1_1_2.Size = New System.Drawing.Size(71, 34)
        Me.m_2_1_1_2.Text = "اصلاح F3"
        Me.m_2_1_1_2.ToolTipText = "اصلاح اطلاعات F3"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 37)
        '
        'm_2_1_1_1
        '
        Me.m_2_1_1_1.Image = CType(resources.GetObject("m_2_1_1_1.Image"), System.Drawing.Image)
        Me.m_2_1_1_1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_1_1.Name = "m_2_1_1_1"
        Me.m_2_1_1_1.Size = New System.Drawing.Size(96, 34)
        Me.m_2_1_1_1.Text = "حذف ردیف F4"
        Me.m_2_1_1_1.ToolTipText = "اصلاح اطلاعات F3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'save_butt
        '
        Me.save_butt.Enabled = False
        Me.save_butt.Image = CType(resources.GetObject("save_butt.Image"), System.Drawing.Image)
        Me.save_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(69, 34)
        Me.save_butt.Text = "ذخیره F5"
        Me.save_butt.ToolTipText = "ذخیره اطلاعات وارد شده در حافظه"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 37)
        '
        'cancel_butt
        '
        Me.cancel_butt.Enabled = False
        Me.cancel_butt.Image = CType(resources.GetObject("cancel_butt.Image"), System.Drawing.Image)
        Me.cancel_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_butt.Name = "cancel_butt"
        Me.cancel_butt.Size = New System.Drawing.Size(79, 34)
        Me.cancel_butt.Text = "انصراف F6"
        Me.cancel_butt.ToolTipText = "لغو اطلاعاتی که هنوز ذخیره نشده اند"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 37)
        '
        'print_button
        '
        Me.print_button.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستکلاعضاءToolStripMenuItem, Me.چاپرسیدواریزوبرداشتToolStripMenuItem, Me.ToolStripSeparator5, Me.چاپرسیدToolStripMenuItem})
        Me.print_button.Image = CType(resources.GetObject("print_button.Image"), System.Drawing.Image)
        Me.print_button.ImageTransparentColor = System.Drawing.Color.Black
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(72, 34)
        Me.print_button.Text = "چاپ F7"
        '
        'لیستکلاعضاءToolStripMenuItem
        '
        Me.لیستکلاعضاءToolStripMenuItem.Name = "لیستکلاعضاءToolStripMenuItem"
        Me.لیستکلاعضاءToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.لیستکلاعضاءToolStripMenuItem.Tag = "1"
        Me.لیستکلاعضاءToolStripMenuItem.Text = "لیست واریز و برداشت های نقدی بر اساس تاریخ"
        '
        'چاپرسیدواریزوبرداشتToolStripMenuItem
        '
        Me.چاپرسیدواریزوبرداشتToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپرسیدواریزوبرداشتToolStripMenuItem.Name = "چاپرسیدواریزوبرداشتToolStripMenuItem"
        Me.چاپرسیدواریزوبرداشتToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.چاپرسیدواریزوبرداشتToolStripMenuItem.Tag = "21"
        Me.چاپرسیدواریزوبرداشتToolStripMenuItem.Text = "چاپ سند حسابداری "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(300, 6)
        '
        'چاپرسیدToolStripMenuItem
        '
        Me.چاپرسیدToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپرسیدToolStripMenuItem.Name = "چاپرسیدToolStripMenuItem"
        Me.چاپرسیدToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.چاپرسیدToolStripMenuItem.Tag = "22"
        Me.چاپرسیدToolStripMenuItem.Text = "چاپ رسید"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 37)
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(2, 357)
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
        Me.DataGridView1.Size = New System.Drawing.Size(705, 173)
        Me.DataGridView1.TabIndex = 2
        Me.DataGridView1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Label10)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.System_timeLabel1)
        Me.Panel2.Controls.Add(Me.Operator_numLabel1)
        Me.Panel2.Controls.Add(Me.System_dateLabel1)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 560)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(709, 24)
        Me.Panel2.TabIndex = 480
        '
        'Label12
        '
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "sanad_numm", True))
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(549, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 23)
        Me.Label12.TabIndex = 631
        Me.Label12.Text = "-"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "system_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(3, 4)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(93, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Location = New System.Drawing.Point(317, 3)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(173, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "system_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(148, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(113, 23)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'sandoq_code
        '
        Me.sandoq_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "sandoq_num", True))
        Me.sandoq_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sandoq_code.Location = New System.Drawing.Point(732, 144)
        Me.sandoq_code.MaxLength = 50
        Me.sandoq_code.Name = "sandoq_code"
        Me.sandoq_code.ReadOnly = True
        Me.sandoq_code.Size = New System.Drawing.Size(100, 22)
        Me.sandoq_code.TabIndex = 572
        Me.sandoq_code.TabStop = False
        '
        'StiReport1
        '
        Me.StiReport1.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.StiReport1.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.StiReport1.ReportAlias = "Report"
        Me.StiReport1.ReportGuid = "69d58070b2db406087a3e65262191f23"
        Me.StiReport1.ReportName = "Report"
        Me.StiReport1.ReportSource = resources.GetString("StiReport1.ReportSource")
        Me.StiReport1.ReportUnit = Stimulsoft.Report.StiReportUnitType.Millimeters
        Me.StiReport1.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.StiReport1.UseProgressInThread = False
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.AutoSize = False
        Me.BindingNavigator2.BindingSource = Me.GivtakeBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator2.CountItemFormat = " {0}از"
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigator2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator10, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator3, Me.ToolStripLabel3, Me.ToolStripSeparator12, Me.ToolStripButton2, Me.ToolStripSeparator13, Me.ToolStripButton3, Me.ToolStripSeparator11})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 534)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator2.Size = New System.Drawing.Size(709, 26)
        Me.BindingNavigator2.TabIndex = 644
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 23)
        Me.BindingNavigatorCountItem.Text = " {0}از"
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
        Me.ToolStripLabel3.Size = New System.Drawing.Size(16, 23)
        Me.ToolStripLabel3.Text = "   "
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
        Me.ToolStripButton2.Size = New System.Drawing.Size(199, 23)
        Me.ToolStripButton2.Text = "نمایش اسناد ثبت شده امروز  F11"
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
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(7, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox1.TabIndex = 646
        Me.CheckBox1.Text = "نمایش ضمیمه ها"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'pic_Panel3
        '
        Me.pic_Panel3.Controls.Add(Me.Button1)
        Me.pic_Panel3.Controls.Add(Me.Button10)
        Me.pic_Panel3.Controls.Add(Me.Button7)
        Me.pic_Panel3.Controls.Add(Me.PictureBox1)
        Me.pic_Panel3.Location = New System.Drawing.Point(29, 90)
        Me.pic_Panel3.Name = "pic_Panel3"
        Me.pic_Panel3.Size = New System.Drawing.Size(139, 185)
        Me.pic_Panel3.TabIndex = 647
        Me.pic_Panel3.Visible = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(4, 153)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 25)
        Me.Button1.TabIndex = 592
        Me.Button1.Text = "نمایش مهر"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(74, 124)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(62, 25)
        Me.Button10.TabIndex = 591
        Me.Button10.Text = "تصویر فرد"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(4, 124)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(67, 25)
        Me.Button7.TabIndex = 590
        Me.Button7.Text = "نمونه امضاء"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(5, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 589
        Me.PictureBox1.TabStop = False
        '
        'Account_num_asli
        '
        Me.Account_num_asli.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Account_num_asli.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "account_num", True))
        Me.Account_num_asli.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Account_num_asli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Account_num_asli.Location = New System.Drawing.Point(732, 172)
        Me.Account_num_asli.Name = "Account_num_asli"
        Me.Account_num_asli.ReadOnly = True
        Me.Account_num_asli.Size = New System.Drawing.Size(100, 22)
        Me.Account_num_asli.TabIndex = 650
        Me.Account_num_asli.TabStop = False
        Me.Account_num_asli.Text = "-"
        '
        'L_nameTextBoxasli
        '
        Me.L_nameTextBoxasli.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.L_nameTextBoxasli.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GivtakeBindingSource, "info", True))
        Me.L_nameTextBoxasli.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.L_nameTextBoxasli.Location = New System.Drawing.Point(732, 200)
        Me.L_nameTextBoxasli.MaxLength = 50
        Me.L_nameTextBoxasli.Name = "L_nameTextBoxasli"
        Me.L_nameTextBoxasli.Size = New System.Drawing.Size(100, 22)
        Me.L_nameTextBoxasli.TabIndex = 652
        Me.L_nameTextBoxasli.TabStop = False
        Me.L_nameTextBoxasli.Text = "-"
        '
        'GivtakeTableAdapter
        '
        Me.GivtakeTableAdapter.ClearBeforeFill = True
        '
        'Customer_listBindingSource
        '
        Me.Customer_listBindingSource.DataMember = "customer_list"
        Me.Customer_listBindingSource.DataSource = Me.Cyvoro
        '
        'Customer_listTableAdapter
        '
        Me.Customer_listTableAdapter.ClearBeforeFill = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(636, 323)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 32)
        Me.Button8.TabIndex = 833
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'variz_bardasht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(709, 584)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.L_nameTextBoxasli)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.Account_num_asli)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.pic_Panel3)
        Me.Controls.Add(Me.BindingNavigator2)
        Me.Controls.Add(Me.sandoq_code)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "variz_bardasht"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " واریز و برداشت نقدی"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SerialTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GivtakeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mojoodi_money, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VarizTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BardashtTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.pic_Panel3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Customer_listBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_1_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_1_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Account_numTextBox As System.Windows.Forms.TextBox
    Friend WithEvents L_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmalkardComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents print_button As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents لیستکلاعضاءToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_2_1_1_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NumLabel1 As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_code As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StiReport1 As Stimulsoft.Report.StiReport
    Friend WithEvents چاپرسیدواریزوبرداشتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents st_acc As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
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
    Friend WithEvents VarizDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VarizLabel As System.Windows.Forms.Label
    Friend WithEvents BardashtLabel As System.Windows.Forms.Label
    Friend WithEvents BardashtTextBox As C1.Win.C1Input.C1TextBox
    Friend WithEvents VarizTextBox As C1.Win.C1Input.C1TextBox
    Friend WithEvents mojoodi_money As C1.Win.C1Input.C1TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents pic_Panel3 As System.Windows.Forms.Panel
    Friend WithEvents register_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Account_num_asli As System.Windows.Forms.TextBox
    Friend WithEvents L_nameTextBoxasli As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents GivtakeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GivtakeTableAdapter As zaltatra.cyvoroTableAdapters.givtakeTableAdapter
    Friend WithEvents Customer_listBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Customer_listTableAdapter As zaltatra.cyvoroTableAdapters.customer_listTableAdapter
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents چاپرسیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents sood_Button1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SerialTextBox As C1.Win.C1Input.C1TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
