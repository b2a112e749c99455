<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daryafti_cheque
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
        Dim Label32 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(daryafti_cheque))
        Me.New_checkTableAdapter = New zaltatra.cyvoroTableAdapters.new_checkTableAdapter()
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.factor_type = New System.Windows.Forms.Label()
        Me.New_checkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.factor_code = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.code_TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.name_TextBox3 = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.main_Panel = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sandoq_name = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.feetextbox = New C1.Win.C1Input.C1TextBox()
        Me.saresid_textBox = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.acc_numTextBox4 = New System.Windows.Forms.TextBox()
        Me.paper_numTextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.bank_nameTextBox1 = New System.Windows.Forms.TextBox()
        Me.date_textbox = New System.Windows.Forms.MaskedTextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_2_3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_2_2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_2_1_2_1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cancel_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.print_button = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.sandoq_code = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Label32 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.New_checkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.main_Panel.SuspendLayout()
        CType(Me.feetextbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label32.Location = New System.Drawing.Point(709, 165)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(47, 13)
        Label32.TabIndex = 458
        Label32.Text = "نوع چک:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label21.Location = New System.Drawing.Point(709, 227)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(45, 13)
        Label21.TabIndex = 456
        Label21.Text = "کد واریز:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label30.Location = New System.Drawing.Point(343, 5)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(47, 13)
        Label30.TabIndex = 361
        Label30.Text = "نام کاربر:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(708, 202)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(68, 14)
        StatusLabel.TabIndex = 495
        StatusLabel.Text = "وضعیت ثبت:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(72, 4)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(33, 14)
        Label7.TabIndex = 625
        Label7.Text = "زمان:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(200, 5)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(33, 14)
        Label5.TabIndex = 624
        Label5.Text = "تاریخ:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(454, 5)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(97, 14)
        Label12.TabIndex = 633
        Label12.Text = "ش سند اتوماتیک:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label8.Location = New System.Drawing.Point(388, 304)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(111, 14)
        Label8.TabIndex = 571
        Label8.Text = "واریز شود به صندوق:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label9.Location = New System.Drawing.Point(712, 263)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(63, 14)
        Label9.TabIndex = 624
        Label9.Text = "کد صندوق:"
        '
        'New_checkTableAdapter
        '
        Me.New_checkTableAdapter.ClearBeforeFill = True
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'factor_type
        '
        Me.factor_type.BackColor = System.Drawing.Color.Transparent
        Me.factor_type.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "factor_type", True))
        Me.factor_type.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.factor_type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.factor_type.Location = New System.Drawing.Point(632, 165)
        Me.factor_type.Name = "factor_type"
        Me.factor_type.Size = New System.Drawing.Size(76, 25)
        Me.factor_type.TabIndex = 459
        Me.factor_type.Text = "-"
        '
        'New_checkBindingSource
        '
        Me.New_checkBindingSource.DataMember = "new_check"
        Me.New_checkBindingSource.DataSource = Me.Cyvoro
        '
        'factor_code
        '
        Me.factor_code.BackColor = System.Drawing.Color.Transparent
        Me.factor_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "pardakht_code", True))
        Me.factor_code.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.factor_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.factor_code.Location = New System.Drawing.Point(627, 227)
        Me.factor_code.Name = "factor_code"
        Me.factor_code.Size = New System.Drawing.Size(82, 25)
        Me.factor_code.TabIndex = 457
        Me.factor_code.Text = "-"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "user_name", True))
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(235, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(107, 25)
        Me.Label28.TabIndex = 447
        Me.Label28.Text = "-"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(384, 257)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label33.Size = New System.Drawing.Size(73, 14)
        Me.Label33.TabIndex = 261
        Me.Label33.Text = "بابت / شرح :"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(384, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label34.Size = New System.Drawing.Size(55, 14)
        Me.Label34.TabIndex = 255
        Me.Label34.Text = "نام بانک :"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "num", True))
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(220, 8)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(161, 22)
        Me.TextBox5.TabIndex = 253
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(384, 91)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label35.Size = New System.Drawing.Size(88, 14)
        Me.Label35.TabIndex = 252
        Me.Label35.Text = "نام و کد شعبه :"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(384, 230)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label37.Size = New System.Drawing.Size(96, 14)
        Me.Label37.TabIndex = 250
        Me.Label37.Text = "نام تحویل گيرنده :"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(384, 11)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label38.Size = New System.Drawing.Size(75, 14)
        Me.Label38.TabIndex = 239
        Me.Label38.Text = "شماره سند :"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(384, 38)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label40.Size = New System.Drawing.Size(73, 14)
        Me.Label40.TabIndex = 241
        Me.Label40.Text = "تاریخ پرداخت:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(384, 173)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label41.Size = New System.Drawing.Size(85, 14)
        Me.Label41.TabIndex = 242
        Me.Label41.Text = "تاريخ سررسيد :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(384, 147)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label42.Size = New System.Drawing.Size(87, 14)
        Me.Label42.TabIndex = 246
        Me.Label42.Text = "شماره حساب :"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(384, 201)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label43.Size = New System.Drawing.Size(60, 14)
        Me.Label43.TabIndex = 248
        Me.Label43.Text = "مبلغ چک :"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(384, 120)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label44.Size = New System.Drawing.Size(97, 14)
        Me.Label44.TabIndex = 245
        Me.Label44.Text = "شماره برگه چک :"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToOrderColumns = True
        Me.DataGridView3.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(7, 399)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView3.Size = New System.Drawing.Size(598, 128)
        Me.DataGridView3.TabIndex = 3
        Me.DataGridView3.TabStop = False
        '
        'Label1
        '
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "factor_type", True))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(711, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 25)
        Me.Label1.TabIndex = 460
        Me.Label1.Visible = False
        '
        'code_TextBox13
        '
        Me.code_TextBox13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.code_TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "vagozarandeh_code", True))
        Me.code_TextBox13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.code_TextBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.code_TextBox13.Location = New System.Drawing.Point(636, 105)
        Me.code_TextBox13.Name = "code_TextBox13"
        Me.code_TextBox13.ReadOnly = True
        Me.code_TextBox13.Size = New System.Drawing.Size(70, 23)
        Me.code_TextBox13.TabIndex = 492
        Me.code_TextBox13.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(711, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 494
        Me.Label16.Text = "كد مشتري :"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(711, 139)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(67, 14)
        Me.LinkLabel2.TabIndex = 491
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "نام مشتری:"
        '
        'name_TextBox3
        '
        Me.name_TextBox3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.name_TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "vagozarabdeh_name", True))
        Me.name_TextBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name_TextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.name_TextBox3.Location = New System.Drawing.Point(636, 134)
        Me.name_TextBox3.Name = "name_TextBox3"
        Me.name_TextBox3.ReadOnly = True
        Me.name_TextBox3.Size = New System.Drawing.Size(69, 23)
        Me.name_TextBox3.TabIndex = 493
        Me.name_TextBox3.TabStop = False
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(632, 199)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.ReadOnly = True
        Me.StatusTextBox.Size = New System.Drawing.Size(74, 22)
        Me.StatusTextBox.TabIndex = 496
        Me.StatusTextBox.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.System_dateLabel1)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Me.System_timeLabel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 533)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(612, 28)
        Me.Panel1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "sanad_numm", True))
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(396, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 23)
        Me.Label3.TabIndex = 629
        Me.Label3.Text = "-"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "edit_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(104, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(90, 23)
        Me.System_dateLabel1.TabIndex = 626
        Me.System_dateLabel1.Text = "-"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "edit_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(2, 5)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(64, 23)
        Me.System_timeLabel1.TabIndex = 627
        Me.System_timeLabel1.Text = "-"
        '
        'main_Panel
        '
        Me.main_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.main_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.main_Panel.Controls.Add(Me.Label14)
        Me.main_Panel.Controls.Add(Me.Label13)
        Me.main_Panel.Controls.Add(Me.Label11)
        Me.main_Panel.Controls.Add(Me.Label10)
        Me.main_Panel.Controls.Add(Me.Label6)
        Me.main_Panel.Controls.Add(Me.Label4)
        Me.main_Panel.Controls.Add(Me.sandoq_name)
        Me.main_Panel.Controls.Add(Label8)
        Me.main_Panel.Controls.Add(Me.Button4)
        Me.main_Panel.Controls.Add(Me.feetextbox)
        Me.main_Panel.Controls.Add(Me.saresid_textBox)
        Me.main_Panel.Controls.Add(Me.TextBox7)
        Me.main_Panel.Controls.Add(Me.TextBox6)
        Me.main_Panel.Controls.Add(Me.acc_numTextBox4)
        Me.main_Panel.Controls.Add(Me.paper_numTextBox3)
        Me.main_Panel.Controls.Add(Me.TextBox2)
        Me.main_Panel.Controls.Add(Me.bank_nameTextBox1)
        Me.main_Panel.Controls.Add(Me.date_textbox)
        Me.main_Panel.Controls.Add(Me.TextBox5)
        Me.main_Panel.Controls.Add(Me.Label33)
        Me.main_Panel.Controls.Add(Me.Label34)
        Me.main_Panel.Controls.Add(Me.Label44)
        Me.main_Panel.Controls.Add(Me.Label43)
        Me.main_Panel.Controls.Add(Me.Label42)
        Me.main_Panel.Controls.Add(Me.Label35)
        Me.main_Panel.Controls.Add(Me.Label41)
        Me.main_Panel.Controls.Add(Me.Label40)
        Me.main_Panel.Controls.Add(Me.Label37)
        Me.main_Panel.Controls.Add(Me.Label38)
        Me.main_Panel.Enabled = False
        Me.main_Panel.Location = New System.Drawing.Point(8, 69)
        Me.main_Panel.Name = "main_Panel"
        Me.main_Panel.Size = New System.Drawing.Size(597, 335)
        Me.main_Panel.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(200, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(14, 14)
        Me.Label14.TabIndex = 577
        Me.Label14.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(200, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(14, 14)
        Me.Label13.TabIndex = 576
        Me.Label13.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(200, 202)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(14, 14)
        Me.Label11.TabIndex = 575
        Me.Label11.Text = "*"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(200, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(14, 14)
        Me.Label10.TabIndex = 574
        Me.Label10.Text = "*"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(200, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(14, 14)
        Me.Label6.TabIndex = 573
        Me.Label6.Text = "*"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(200, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(14, 14)
        Me.Label4.TabIndex = 572
        Me.Label4.Text = "*"
        '
        'sandoq_name
        '
        Me.sandoq_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "sandoq_name", True))
        Me.sandoq_name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_name.Location = New System.Drawing.Point(220, 303)
        Me.sandoq_name.MaxLength = 50
        Me.sandoq_name.Name = "sandoq_name"
        Me.sandoq_name.ReadOnly = True
        Me.sandoq_name.Size = New System.Drawing.Size(160, 21)
        Me.sandoq_name.TabIndex = 570
        Me.sandoq_name.TabStop = False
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
        Me.Button4.Location = New System.Drawing.Point(220, 168)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 24)
        Me.Button4.TabIndex = 553
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'feetextbox
        '
        Me.feetextbox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.New_checkBindingSource, "mablaq", True))
        Me.feetextbox.DataType = GetType(Double)
        Me.feetextbox.DisableOnNoData = False
        Me.feetextbox.DisplayFormat.CustomFormat = "c0"
        Me.feetextbox.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.feetextbox.EditFormat.CustomFormat = "c0"
        Me.feetextbox.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.feetextbox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.feetextbox.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.feetextbox.Location = New System.Drawing.Point(220, 197)
        Me.feetextbox.Margin = New System.Windows.Forms.Padding(4)
        Me.feetextbox.Name = "feetextbox"
        Me.feetextbox.NullText = "0"
        Me.feetextbox.Size = New System.Drawing.Size(161, 23)
        Me.feetextbox.TabIndex = 6
        Me.feetextbox.Tag = Nothing
        '
        'saresid_textBox
        '
        Me.saresid_textBox.BackColor = System.Drawing.Color.White
        Me.saresid_textBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "saresid", True))
        Me.saresid_textBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.saresid_textBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.saresid_textBox.Location = New System.Drawing.Point(264, 169)
        Me.saresid_textBox.Mask = "0000/99/99"
        Me.saresid_textBox.Name = "saresid_textBox"
        Me.saresid_textBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.saresid_textBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.saresid_textBox.Size = New System.Drawing.Size(117, 22)
        Me.saresid_textBox.TabIndex = 5
        Me.saresid_textBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.saresid_textBox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "babat", True))
        Me.TextBox7.Location = New System.Drawing.Point(9, 254)
        Me.TextBox7.MaxLength = 250
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox7.Size = New System.Drawing.Size(372, 43)
        Me.TextBox7.TabIndex = 8
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "girandeh_name", True))
        Me.TextBox6.Location = New System.Drawing.Point(220, 226)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(161, 22)
        Me.TextBox6.TabIndex = 7
        '
        'acc_numTextBox4
        '
        Me.acc_numTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "account_num", True))
        Me.acc_numTextBox4.Location = New System.Drawing.Point(220, 142)
        Me.acc_numTextBox4.Name = "acc_numTextBox4"
        Me.acc_numTextBox4.Size = New System.Drawing.Size(161, 22)
        Me.acc_numTextBox4.TabIndex = 4
        '
        'paper_numTextBox3
        '
        Me.paper_numTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "shomareh_check", True))
        Me.paper_numTextBox3.Location = New System.Drawing.Point(220, 115)
        Me.paper_numTextBox3.Name = "paper_numTextBox3"
        Me.paper_numTextBox3.Size = New System.Drawing.Size(161, 22)
        Me.paper_numTextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "shobeh", True))
        Me.TextBox2.Location = New System.Drawing.Point(220, 87)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(161, 22)
        Me.TextBox2.TabIndex = 2
        '
        'bank_nameTextBox1
        '
        Me.bank_nameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "bank_name", True))
        Me.bank_nameTextBox1.Location = New System.Drawing.Point(220, 60)
        Me.bank_nameTextBox1.Name = "bank_nameTextBox1"
        Me.bank_nameTextBox1.Size = New System.Drawing.Size(161, 22)
        Me.bank_nameTextBox1.TabIndex = 1
        '
        'date_textbox
        '
        Me.date_textbox.BackColor = System.Drawing.Color.White
        Me.date_textbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "pardakht_date", True))
        Me.date_textbox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.date_textbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.date_textbox.Location = New System.Drawing.Point(220, 34)
        Me.date_textbox.Mask = "0000/99/99"
        Me.date_textbox.Name = "date_textbox"
        Me.date_textbox.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.date_textbox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.date_textbox.Size = New System.Drawing.Size(161, 22)
        Me.date_textbox.TabIndex = 0
        Me.date_textbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.date_textbox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.m_2_1_2_3, Me.ToolStripSeparator1, Me.m_2_1_2_2, Me.ToolStripSeparator2, Me.m_2_1_2_1, Me.ToolStripSeparator9, Me.save_button, Me.ToolStripSeparator3, Me.cancel_button, Me.ToolStripSeparator5, Me.print_button, Me.ToolStripSeparator4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(612, 37)
        Me.BindingNavigator1.TabIndex = 623
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'm_2_1_2_3
        '
        Me.m_2_1_2_3.Image = CType(resources.GetObject("m_2_1_2_3.Image"), System.Drawing.Image)
        Me.m_2_1_2_3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_2_3.Name = "m_2_1_2_3"
        Me.m_2_1_2_3.Size = New System.Drawing.Size(86, 34)
        Me.m_2_1_2_3.Text = "چک جدید F2"
        Me.m_2_1_2_3.ToolTipText = "ثبت اطلاعات جدید"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'm_2_1_2_2
        '
        Me.m_2_1_2_2.Image = CType(resources.GetObject("m_2_1_2_2.Image"), System.Drawing.Image)
        Me.m_2_1_2_2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_2_2.Name = "m_2_1_2_2"
        Me.m_2_1_2_2.Size = New System.Drawing.Size(71, 34)
        Me.m_2_1_2_2.Text = "اصلاح F3"
        Me.m_2_1_2_2.ToolTipText = "اصلاح اطلاعات سند انتخاب شده"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'm_2_1_2_1
        '
        Me.m_2_1_2_1.Image = CType(resources.GetObject("m_2_1_2_1.Image"), System.Drawing.Image)
        Me.m_2_1_2_1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_2_1_2_1.Name = "m_2_1_2_1"
        Me.m_2_1_2_1.Size = New System.Drawing.Size(67, 34)
        Me.m_2_1_2_1.Text = "حذف F4"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 37)
        '
        'save_button
        '
        Me.save_button.Enabled = False
        Me.save_button.Image = CType(resources.GetObject("save_button.Image"), System.Drawing.Image)
        Me.save_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_button.Name = "save_button"
        Me.save_button.Size = New System.Drawing.Size(69, 34)
        Me.save_button.Text = "ذخیره F5"
        Me.save_button.ToolTipText = "ذخیره اطلاعات وارد شده در حافظه"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 37)
        '
        'cancel_button
        '
        Me.cancel_button.Enabled = False
        Me.cancel_button.Image = CType(resources.GetObject("cancel_button.Image"), System.Drawing.Image)
        Me.cancel_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.Size = New System.Drawing.Size(79, 34)
        Me.cancel_button.Text = "انصراف F6"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 37)
        '
        'print_button
        '
        Me.print_button.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator7, Me.لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolStripMenuItem1, Me.ToolStripMenuItem3})
        Me.print_button.Image = CType(resources.GetObject("print_button.Image"), System.Drawing.Image)
        Me.print_button.ImageTransparentColor = System.Drawing.Color.Black
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(72, 34)
        Me.print_button.Text = "چاپ F7"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(274, 6)
        '
        'لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem
        '
        Me.لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem.Name = "لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem"
        Me.لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem.Tag = "23"
        Me.لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem.Text = "لیست چک های دریافتی در یک تاریخ خاص"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(274, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(277, 22)
        Me.ToolStripMenuItem1.Tag = "21"
        Me.ToolStripMenuItem1.Text = "چاپ سند حسابداری "
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(277, 22)
        Me.ToolStripMenuItem3.Tag = "22"
        Me.ToolStripMenuItem3.Text = "چاپ رسید چک دریافتی"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 37)
        '
        'sandoq_code
        '
        Me.sandoq_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.New_checkBindingSource, "sandoq_num", True))
        Me.sandoq_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sandoq_code.Location = New System.Drawing.Point(627, 255)
        Me.sandoq_code.MaxLength = 50
        Me.sandoq_code.Name = "sandoq_code"
        Me.sandoq_code.ReadOnly = True
        Me.sandoq_code.Size = New System.Drawing.Size(79, 22)
        Me.sandoq_code.TabIndex = 625
        Me.sandoq_code.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(8, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(597, 35)
        Me.Panel2.TabIndex = 626
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(587, 37)
        Me.Label2.TabIndex = 256
        Me.Label2.Text = "دقت کنید : چک های ثبت شده نقد حساب شده و به حساب مشتری واریز میشود. در صورت برگشت خ" & _
            "وردن چک ، مبلغ آنرا باید خودتان از حساب مشتری برداشت نمایید."
        '
        'Button8
        '
        Me.Button8.Image = Global.zaltatra.My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(8, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 32)
        Me.Button8.TabIndex = 835
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'daryafti_cheque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(612, 561)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.sandoq_code)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.factor_type)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.factor_code)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Label32)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.code_TextBox13)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.name_TextBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.main_Panel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daryafti_cheque"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "چک های دریافتی بابت واریز به حساب"
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.New_checkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.main_Panel.ResumeLayout(False)
        Me.main_Panel.PerformLayout()
        CType(Me.feetextbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents New_checkTableAdapter As zaltatra.cyvoroTableAdapters.new_checkTableAdapter
    Friend WithEvents New_checkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents factor_type As System.Windows.Forms.Label
    Friend WithEvents factor_code As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents code_TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents name_TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents main_Panel As System.Windows.Forms.Panel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_2_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_2_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_2_1_2_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents date_textbox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents saresid_textBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents acc_numTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents paper_numTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents bank_nameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents feetextbox As C1.Win.C1Input.C1TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents print_button As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sandoq_name As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_code As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents لیستچکهایدریافتیدریکتاریخخاصToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
