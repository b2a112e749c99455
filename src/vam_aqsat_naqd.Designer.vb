<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_aqsat_naqd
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
        Dim L_nameLabel As System.Windows.Forms.Label
        Dim Open_dateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim VarizLabel As System.Windows.Forms.Label
        Dim SerialLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vam_aqsat_naqd))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.sarresid_tb = New System.Windows.Forms.MaskedTextBox()
        Me.AqsatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_3_4_3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_3_4_2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_3_4_1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cancel_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.print_button = New System.Windows.Forms.ToolStripDropDownButton()
        Me.لیستاقساطپرداختیمشتریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.چاپسندحسابداریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپرسیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.C1TextBox1 = New C1.Win.C1Input.C1TextBox()
        Me.ver_PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.dirkard_ruzanehLabel22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.dirkard_tedad_rooz = New System.Windows.Forms.MaskedTextBox()
        Me.girandeh_name = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.mablaq_dirkard = New System.Windows.Forms.MaskedTextBox()
        Me.Naqd_mablaqLabel = New System.Windows.Forms.Label()
        Me.vam_code = New System.Windows.Forms.TextBox()
        Me.sandoq_name = New System.Windows.Forms.TextBox()
        Me.serial_textbox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.take_date_tb = New System.Windows.Forms.MaskedTextBox()
        Me.girandeh_hesab_num = New System.Windows.Forms.TextBox()
        Me.sandoq_code = New System.Windows.Forms.TextBox()
        Me.vam_price = New System.Windows.Forms.TextBox()
        Me.karmozd_sum = New System.Windows.Forms.TextBox()
        Me.total_bedehi = New System.Windows.Forms.TextBox()
        Me.total_given_aqsat = New System.Windows.Forms.TextBox()
        Me.total_mandeh_bedehi = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.VamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.sanad_numm_lbl = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaresiddateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaryaftdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QestamountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mandeh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.help_cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.نکاتتکمیلیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.روشتسویهوامهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VamTableAdapter = New zaltatra.cyvoroTableAdapters.vamTableAdapter()
        Me.AqsatTableAdapter = New zaltatra.cyvoroTableAdapters.aqsatTableAdapter()
        NumLabel = New System.Windows.Forms.Label()
        L_nameLabel = New System.Windows.Forms.Label()
        Open_dateLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        VarizLabel = New System.Windows.Forms.Label()
        SerialLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        CType(Me.AqsatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.C1TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ver_PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.help_cmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        NumLabel.Location = New System.Drawing.Point(801, 85)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(61, 13)
        NumLabel.TabIndex = 0
        NumLabel.Text = "ش ح گیرنده"
        '
        'L_nameLabel
        '
        L_nameLabel.AutoSize = True
        L_nameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        L_nameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        L_nameLabel.Location = New System.Drawing.Point(472, 43)
        L_nameLabel.Name = "L_nameLabel"
        L_nameLabel.Size = New System.Drawing.Size(61, 14)
        L_nameLabel.TabIndex = 4
        L_nameLabel.Text = "وام گیرنده:"
        '
        'Open_dateLabel
        '
        Open_dateLabel.AutoSize = True
        Open_dateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Open_dateLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Open_dateLabel.Location = New System.Drawing.Point(472, 147)
        Open_dateLabel.Name = "Open_dateLabel"
        Open_dateLabel.Size = New System.Drawing.Size(81, 14)
        Open_dateLabel.TabIndex = 6
        Open_dateLabel.Text = "تاریخ سررسید:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(472, 68)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(43, 14)
        Label1.TabIndex = 552
        Label1.Text = "کد وام:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label2.Location = New System.Drawing.Point(472, 175)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(70, 14)
        Label2.TabIndex = 555
        Label2.Text = "تاریخ دریافت:"
        '
        'VarizLabel
        '
        VarizLabel.AutoSize = True
        VarizLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VarizLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        VarizLabel.Location = New System.Drawing.Point(472, 121)
        VarizLabel.Name = "VarizLabel"
        VarizLabel.Size = New System.Drawing.Size(73, 14)
        VarizLabel.TabIndex = 557
        VarizLabel.Text = "مبلغ اقساط :"
        '
        'SerialLabel
        '
        SerialLabel.AutoSize = True
        SerialLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerialLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        SerialLabel.Location = New System.Drawing.Point(472, 94)
        SerialLabel.Name = "SerialLabel"
        SerialLabel.Size = New System.Drawing.Size(68, 14)
        SerialLabel.TabIndex = 558
        SerialLabel.Text = "سریال برگه:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label3.Location = New System.Drawing.Point(472, 16)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(71, 14)
        Label3.TabIndex = 560
        Label3.Text = "شماره سند:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label8.Location = New System.Drawing.Point(472, 281)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(111, 14)
        Label8.TabIndex = 565
        Label8.Text = "واریز شود به صندوق:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label9.Location = New System.Drawing.Point(801, 114)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(59, 13)
        Label9.TabIndex = 567
        Label9.Text = "کد صندوق:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label11.Location = New System.Drawing.Point(157, 10)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(49, 13)
        Label11.TabIndex = 563
        Label11.Text = "مبلغ وام:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label12.Location = New System.Drawing.Point(157, 37)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(39, 13)
        Label12.TabIndex = 565
        Label12.Text = "کارمزد:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label13.Location = New System.Drawing.Point(157, 66)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(78, 13)
        Label13.TabIndex = 567
        Label13.Text = "جمع کل بدهی:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Maroon
        Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label14.Location = New System.Drawing.Point(1, 25)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(15, 14)
        Label14.TabIndex = 569
        Label14.Text = "+"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.Maroon
        Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label15.Location = New System.Drawing.Point(1, 64)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(16, 14)
        Label15.TabIndex = 570
        Label15.Text = "="
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.Maroon
        Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label16.Location = New System.Drawing.Point(3, 86)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(14, 14)
        Label16.TabIndex = 573
        Label16.Text = "_"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label17.Location = New System.Drawing.Point(157, 93)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(82, 13)
        Label17.TabIndex = 574
        Label17.Text = "اقساط پرداختی:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.Maroon
        Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label18.Location = New System.Drawing.Point(1, 118)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(16, 14)
        Label18.TabIndex = 576
        Label18.Text = "="
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label19.Location = New System.Drawing.Point(157, 120)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(81, 13)
        Label19.TabIndex = 577
        Label19.Text = "مانده کل بدهی:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(472, 254)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(54, 14)
        Label4.TabIndex = 599
        Label4.Text = "توضیحات:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label6.Location = New System.Drawing.Point(398, 3)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 361
        Label6.Text = "نام کاربر:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(231, 3)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(32, 13)
        Label5.TabIndex = 363
        Label5.Text = "تاریخ:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label7.Location = New System.Drawing.Point(89, 4)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 365
        Label7.Text = "زمان:"
        Label7.Visible = False
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(566, 4)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(89, 13)
        Label20.TabIndex = 632
        Label20.Text = "ش سند اتوماتیک:"
        '
        'sarresid_tb
        '
        Me.sarresid_tb.BackColor = System.Drawing.Color.White
        Me.sarresid_tb.Culture = New System.Globalization.CultureInfo("en-US")
        Me.sarresid_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "saresid_date", True))
        Me.sarresid_tb.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sarresid_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sarresid_tb.Location = New System.Drawing.Point(335, 143)
        Me.sarresid_tb.Mask = "0000/99/99"
        Me.sarresid_tb.Name = "sarresid_tb"
        Me.sarresid_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.sarresid_tb.Size = New System.Drawing.Size(133, 22)
        Me.sarresid_tb.TabIndex = 1
        Me.sarresid_tb.Tag = "3"
        Me.sarresid_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'AqsatBindingSource
        '
        Me.AqsatBindingSource.DataMember = "aqsat"
        Me.AqsatBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.m_3_4_3, Me.ToolStripSeparator1, Me.m_3_4_2, Me.ToolStripSeparator8, Me.m_3_4_1, Me.ToolStripSeparator2, Me.save_butt, Me.ToolStripSeparator3, Me.cancel_butt, Me.ToolStripSeparator4, Me.print_button, Me.ToolStripSeparator5, Me.ToolStripButton1, Me.ToolStripSeparator9})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(727, 33)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.TabStop = True
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 33)
        '
        'm_3_4_3
        '
        Me.m_3_4_3.Image = CType(resources.GetObject("m_3_4_3.Image"), System.Drawing.Image)
        Me.m_3_4_3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_3_4_3.Name = "m_3_4_3"
        Me.m_3_4_3.Size = New System.Drawing.Size(94, 30)
        Me.m_3_4_3.Text = "قسط جدید F2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'm_3_4_2
        '
        Me.m_3_4_2.Image = CType(resources.GetObject("m_3_4_2.Image"), System.Drawing.Image)
        Me.m_3_4_2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_3_4_2.Name = "m_3_4_2"
        Me.m_3_4_2.Size = New System.Drawing.Size(115, 30)
        Me.m_3_4_2.Text = "اصلاح اطلاعات F3"
        Me.m_3_4_2.ToolTipText = "اصلاح اطلاعات F3"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 33)
        '
        'm_3_4_1
        '
        Me.m_3_4_1.Image = CType(resources.GetObject("m_3_4_1.Image"), System.Drawing.Image)
        Me.m_3_4_1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_3_4_1.Name = "m_3_4_1"
        Me.m_3_4_1.Size = New System.Drawing.Size(96, 30)
        Me.m_3_4_1.Text = "حذف ردیف F4"
        Me.m_3_4_1.ToolTipText = "اصلاح اطلاعات F3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 33)
        '
        'save_butt
        '
        Me.save_butt.Enabled = False
        Me.save_butt.Image = CType(resources.GetObject("save_butt.Image"), System.Drawing.Image)
        Me.save_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(69, 30)
        Me.save_butt.Text = "ذخیره F5"
        Me.save_butt.ToolTipText = "ذخیره اطلاعات وارد شده در حافظه"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 33)
        '
        'cancel_butt
        '
        Me.cancel_butt.Enabled = False
        Me.cancel_butt.Image = CType(resources.GetObject("cancel_butt.Image"), System.Drawing.Image)
        Me.cancel_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_butt.Name = "cancel_butt"
        Me.cancel_butt.Size = New System.Drawing.Size(79, 30)
        Me.cancel_butt.Text = "انصراف F6"
        Me.cancel_butt.ToolTipText = "لغو اطلاعاتی که هنوز ذخیره نشده اند"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 33)
        '
        'print_button
        '
        Me.print_button.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.لیستاقساطپرداختیمشتریToolStripMenuItem, Me.ToolStripSeparator6, Me.چاپسندحسابداریToolStripMenuItem, Me.چاپرسیدToolStripMenuItem, Me.ToolStripSeparator7})
        Me.print_button.Image = CType(resources.GetObject("print_button.Image"), System.Drawing.Image)
        Me.print_button.ImageTransparentColor = System.Drawing.Color.Black
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(75, 30)
        Me.print_button.Text = "چاپ  F7"
        '
        'لیستاقساطپرداختیمشتریToolStripMenuItem
        '
        Me.لیستاقساطپرداختیمشتریToolStripMenuItem.Name = "لیستاقساطپرداختیمشتریToolStripMenuItem"
        Me.لیستاقساطپرداختیمشتریToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.لیستاقساطپرداختیمشتریToolStripMenuItem.Tag = "1"
        Me.لیستاقساطپرداختیمشتریToolStripMenuItem.Text = "لیست اقساط پرداختی مشتری"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(213, 6)
        '
        'چاپسندحسابداریToolStripMenuItem
        '
        Me.چاپسندحسابداریToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپسندحسابداریToolStripMenuItem.Name = "چاپسندحسابداریToolStripMenuItem"
        Me.چاپسندحسابداریToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.چاپسندحسابداریToolStripMenuItem.Tag = "21"
        Me.چاپسندحسابداریToolStripMenuItem.Text = "چاپ سند حسابداری"
        '
        'چاپرسیدToolStripMenuItem
        '
        Me.چاپرسیدToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپرسیدToolStripMenuItem.Name = "چاپرسیدToolStripMenuItem"
        Me.چاپرسیدToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.چاپرسیدToolStripMenuItem.Tag = "22"
        Me.چاپرسیدToolStripMenuItem.Text = "چاپ رسید"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(213, 6)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.TaskHS
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(143, 30)
        Me.ToolStripButton1.Text = "تنظیمات مبلغ دیرکرد F9"
        Me.ToolStripButton1.ToolTipText = "ذخیره اطلاعات وارد شده در حافظه"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 33)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C1TextBox1)
        Me.GroupBox1.Controls.Add(Me.ver_PictureBox1)
        Me.GroupBox1.Controls.Add(Me.dirkard_ruzanehLabel22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.dirkard_tedad_rooz)
        Me.GroupBox1.Controls.Add(Me.girandeh_name)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(L_nameLabel)
        Me.GroupBox1.Controls.Add(Me.mablaq_dirkard)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.Naqd_mablaqLabel)
        Me.GroupBox1.Controls.Add(Me.vam_code)
        Me.GroupBox1.Controls.Add(Me.sandoq_name)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.serial_textbox)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(VarizLabel)
        Me.GroupBox1.Controls.Add(SerialLabel)
        Me.GroupBox1.Controls.Add(Me.take_date_tb)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.sarresid_tb)
        Me.GroupBox1.Controls.Add(Open_dateLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(715, 332)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'C1TextBox1
        '
        Me.C1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AqsatBindingSource, "qest_amount", True))
        Me.C1TextBox1.DataType = GetType(Double)
        Me.C1TextBox1.DisableOnNoData = False
        Me.C1TextBox1.DisplayFormat.CustomFormat = "c0"
        Me.C1TextBox1.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1TextBox1.EditFormat.CustomFormat = "c0"
        Me.C1TextBox1.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.C1TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.C1TextBox1.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.C1TextBox1.Location = New System.Drawing.Point(335, 116)
        Me.C1TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.C1TextBox1.Name = "C1TextBox1"
        Me.C1TextBox1.NullText = "0"
        Me.C1TextBox1.ReadOnly = True
        Me.C1TextBox1.Size = New System.Drawing.Size(133, 23)
        Me.C1TextBox1.TabIndex = 0
        Me.C1TextBox1.TabStop = False
        Me.C1TextBox1.Tag = Nothing
        '
        'ver_PictureBox1
        '
        Me.ver_PictureBox1.Location = New System.Drawing.Point(196, 118)
        Me.ver_PictureBox1.Name = "ver_PictureBox1"
        Me.ver_PictureBox1.Size = New System.Drawing.Size(29, 19)
        Me.ver_PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ver_PictureBox1.TabIndex = 602
        Me.ver_PictureBox1.TabStop = False
        Me.ver_PictureBox1.Tag = "47"
        '
        'dirkard_ruzanehLabel22
        '
        Me.dirkard_ruzanehLabel22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dirkard_ruzanehLabel22.Location = New System.Drawing.Point(126, 198)
        Me.dirkard_ruzanehLabel22.Name = "dirkard_ruzanehLabel22"
        Me.dirkard_ruzanehLabel22.Size = New System.Drawing.Size(136, 18)
        Me.dirkard_ruzanehLabel22.TabIndex = 601
        Me.dirkard_ruzanehLabel22.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(262, 199)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 13)
        Me.Label21.TabIndex = 600
        Me.Label21.Text = "دیرکرد روزانه:"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "descc", True))
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 251)
        Me.TextBox1.MaxLength = 200
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(462, 22)
        Me.TextBox1.TabIndex = 5
        '
        'Button4
        '
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(227, 116)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(102, 24)
        Me.Button4.TabIndex = 597
        Me.Button4.TabStop = False
        Me.Button4.Tag = "47"
        Me.Button4.Text = "تغییر مبلغ قسط"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'dirkard_tedad_rooz
        '
        Me.dirkard_tedad_rooz.BackColor = System.Drawing.Color.White
        Me.dirkard_tedad_rooz.Culture = New System.Globalization.CultureInfo("en-US")
        Me.dirkard_tedad_rooz.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "tedad_rooz_dirkard", True))
        Me.dirkard_tedad_rooz.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.dirkard_tedad_rooz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dirkard_tedad_rooz.HidePromptOnLeave = True
        Me.dirkard_tedad_rooz.Location = New System.Drawing.Point(335, 196)
        Me.dirkard_tedad_rooz.Mask = "000 روز"
        Me.dirkard_tedad_rooz.Name = "dirkard_tedad_rooz"
        Me.dirkard_tedad_rooz.Size = New System.Drawing.Size(133, 23)
        Me.dirkard_tedad_rooz.TabIndex = 3
        Me.dirkard_tedad_rooz.Tag = "3"
        Me.dirkard_tedad_rooz.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'girandeh_name
        '
        Me.girandeh_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.girandeh_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "name", True))
        Me.girandeh_name.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.girandeh_name.Location = New System.Drawing.Point(335, 38)
        Me.girandeh_name.MaxLength = 50
        Me.girandeh_name.Name = "girandeh_name"
        Me.girandeh_name.ReadOnly = True
        Me.girandeh_name.Size = New System.Drawing.Size(133, 22)
        Me.girandeh_name.TabIndex = 562
        Me.girandeh_name.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(472, 201)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 14)
        Me.Label10.TabIndex = 596
        Me.Label10.Text = "تعداد روزهای دیرکرد:"
        '
        'mablaq_dirkard
        '
        Me.mablaq_dirkard.BackColor = System.Drawing.Color.White
        Me.mablaq_dirkard.Culture = New System.Globalization.CultureInfo("en-US")
        Me.mablaq_dirkard.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "mablaq_dirkard", True))
        Me.mablaq_dirkard.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.mablaq_dirkard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mablaq_dirkard.HidePromptOnLeave = True
        Me.mablaq_dirkard.Location = New System.Drawing.Point(335, 223)
        Me.mablaq_dirkard.Mask = "000000000 ریال"
        Me.mablaq_dirkard.Name = "mablaq_dirkard"
        Me.mablaq_dirkard.Size = New System.Drawing.Size(133, 23)
        Me.mablaq_dirkard.TabIndex = 4
        Me.mablaq_dirkard.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Naqd_mablaqLabel
        '
        Me.Naqd_mablaqLabel.AutoSize = True
        Me.Naqd_mablaqLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naqd_mablaqLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Naqd_mablaqLabel.Location = New System.Drawing.Point(472, 227)
        Me.Naqd_mablaqLabel.Name = "Naqd_mablaqLabel"
        Me.Naqd_mablaqLabel.Size = New System.Drawing.Size(86, 14)
        Me.Naqd_mablaqLabel.TabIndex = 595
        Me.Naqd_mablaqLabel.Text = "مبلغ کل دیرکرد:"
        '
        'vam_code
        '
        Me.vam_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.vam_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "vam_number", True))
        Me.vam_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.vam_code.Location = New System.Drawing.Point(335, 64)
        Me.vam_code.MaxLength = 50
        Me.vam_code.Name = "vam_code"
        Me.vam_code.ReadOnly = True
        Me.vam_code.Size = New System.Drawing.Size(133, 22)
        Me.vam_code.TabIndex = 553
        Me.vam_code.TabStop = False
        '
        'sandoq_name
        '
        Me.sandoq_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "sandoq_name", True))
        Me.sandoq_name.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sandoq_name.Location = New System.Drawing.Point(335, 277)
        Me.sandoq_name.MaxLength = 50
        Me.sandoq_name.Name = "sandoq_name"
        Me.sandoq_name.ReadOnly = True
        Me.sandoq_name.Size = New System.Drawing.Size(133, 22)
        Me.sandoq_name.TabIndex = 566
        Me.sandoq_name.TabStop = False
        '
        'serial_textbox
        '
        Me.serial_textbox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.serial_textbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "serial", True))
        Me.serial_textbox.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.serial_textbox.Location = New System.Drawing.Point(335, 90)
        Me.serial_textbox.MaxLength = 50
        Me.serial_textbox.Name = "serial_textbox"
        Me.serial_textbox.ReadOnly = True
        Me.serial_textbox.Size = New System.Drawing.Size(133, 22)
        Me.serial_textbox.TabIndex = 2
        Me.serial_textbox.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "num", True))
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextBox2.Location = New System.Drawing.Point(335, 13)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(133, 22)
        Me.TextBox2.TabIndex = 561
        Me.TextBox2.TabStop = False
        '
        'take_date_tb
        '
        Me.take_date_tb.BackColor = System.Drawing.Color.White
        Me.take_date_tb.Culture = New System.Globalization.CultureInfo("en-US")
        Me.take_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "daryaft_date", True))
        Me.take_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.take_date_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.take_date_tb.Location = New System.Drawing.Point(335, 171)
        Me.take_date_tb.Mask = "0000/99/99"
        Me.take_date_tb.Name = "take_date_tb"
        Me.take_date_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.take_date_tb.Size = New System.Drawing.Size(133, 22)
        Me.take_date_tb.TabIndex = 2
        Me.take_date_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'girandeh_hesab_num
        '
        Me.girandeh_hesab_num.BackColor = System.Drawing.Color.LightSteelBlue
        Me.girandeh_hesab_num.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "girandeh_account_num", True))
        Me.girandeh_hesab_num.Location = New System.Drawing.Point(736, 82)
        Me.girandeh_hesab_num.MaxLength = 50
        Me.girandeh_hesab_num.Name = "girandeh_hesab_num"
        Me.girandeh_hesab_num.ReadOnly = True
        Me.girandeh_hesab_num.Size = New System.Drawing.Size(59, 21)
        Me.girandeh_hesab_num.TabIndex = 551
        '
        'sandoq_code
        '
        Me.sandoq_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "sandoq_num", True))
        Me.sandoq_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sandoq_code.Location = New System.Drawing.Point(736, 109)
        Me.sandoq_code.MaxLength = 50
        Me.sandoq_code.Name = "sandoq_code"
        Me.sandoq_code.ReadOnly = True
        Me.sandoq_code.Size = New System.Drawing.Size(59, 22)
        Me.sandoq_code.TabIndex = 568
        Me.sandoq_code.TabStop = False
        '
        'vam_price
        '
        Me.vam_price.BackColor = System.Drawing.Color.LightSteelBlue
        Me.vam_price.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.vam_price.Location = New System.Drawing.Point(18, 6)
        Me.vam_price.MaxLength = 50
        Me.vam_price.Name = "vam_price"
        Me.vam_price.ReadOnly = True
        Me.vam_price.Size = New System.Drawing.Size(133, 22)
        Me.vam_price.TabIndex = 564
        Me.vam_price.TabStop = False
        '
        'karmozd_sum
        '
        Me.karmozd_sum.BackColor = System.Drawing.Color.LightSteelBlue
        Me.karmozd_sum.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.karmozd_sum.Location = New System.Drawing.Point(18, 33)
        Me.karmozd_sum.MaxLength = 50
        Me.karmozd_sum.Name = "karmozd_sum"
        Me.karmozd_sum.ReadOnly = True
        Me.karmozd_sum.Size = New System.Drawing.Size(133, 22)
        Me.karmozd_sum.TabIndex = 566
        Me.karmozd_sum.TabStop = False
        '
        'total_bedehi
        '
        Me.total_bedehi.BackColor = System.Drawing.Color.LightSteelBlue
        Me.total_bedehi.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_bedehi.Location = New System.Drawing.Point(18, 60)
        Me.total_bedehi.MaxLength = 50
        Me.total_bedehi.Name = "total_bedehi"
        Me.total_bedehi.ReadOnly = True
        Me.total_bedehi.Size = New System.Drawing.Size(133, 22)
        Me.total_bedehi.TabIndex = 568
        Me.total_bedehi.TabStop = False
        '
        'total_given_aqsat
        '
        Me.total_given_aqsat.BackColor = System.Drawing.Color.LightSteelBlue
        Me.total_given_aqsat.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_given_aqsat.Location = New System.Drawing.Point(18, 87)
        Me.total_given_aqsat.MaxLength = 50
        Me.total_given_aqsat.Name = "total_given_aqsat"
        Me.total_given_aqsat.ReadOnly = True
        Me.total_given_aqsat.Size = New System.Drawing.Size(133, 22)
        Me.total_given_aqsat.TabIndex = 575
        Me.total_given_aqsat.TabStop = False
        '
        'total_mandeh_bedehi
        '
        Me.total_mandeh_bedehi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.total_mandeh_bedehi.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_mandeh_bedehi.Location = New System.Drawing.Point(18, 114)
        Me.total_mandeh_bedehi.MaxLength = 50
        Me.total_mandeh_bedehi.Name = "total_mandeh_bedehi"
        Me.total_mandeh_bedehi.ReadOnly = True
        Me.total_mandeh_bedehi.Size = New System.Drawing.Size(133, 22)
        Me.total_mandeh_bedehi.TabIndex = 578
        Me.total_mandeh_bedehi.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.total_mandeh_bedehi)
        Me.Panel5.Controls.Add(Label14)
        Me.Panel5.Controls.Add(Label11)
        Me.Panel5.Controls.Add(Label16)
        Me.Panel5.Controls.Add(Label19)
        Me.Panel5.Controls.Add(Me.vam_price)
        Me.Panel5.Controls.Add(Label12)
        Me.Panel5.Controls.Add(Me.total_given_aqsat)
        Me.Panel5.Controls.Add(Me.karmozd_sum)
        Me.Panel5.Controls.Add(Label13)
        Me.Panel5.Controls.Add(Label17)
        Me.Panel5.Controls.Add(Me.total_bedehi)
        Me.Panel5.Controls.Add(Label15)
        Me.Panel5.Controls.Add(Label18)
        Me.Panel5.Location = New System.Drawing.Point(5, 493)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(248, 148)
        Me.Panel5.TabIndex = 574
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "system_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_dateLabel1.Location = New System.Drawing.Point(126, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(99, 23)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Operator_numLabel1.Location = New System.Drawing.Point(283, 2)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(109, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "system_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_timeLabel1.Location = New System.Drawing.Point(8, 3)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(75, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
        Me.System_timeLabel1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Label20)
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Me.sanad_numm_lbl)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.System_timeLabel1)
        Me.Panel2.Controls.Add(Me.Operator_numLabel1)
        Me.Panel2.Controls.Add(Me.System_dateLabel1)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 644)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(727, 24)
        Me.Panel2.TabIndex = 480
        '
        'sanad_numm_lbl
        '
        Me.sanad_numm_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "sanad_numm", True))
        Me.sanad_numm_lbl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sanad_numm_lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sanad_numm_lbl.Location = New System.Drawing.Point(496, 3)
        Me.sanad_numm_lbl.Name = "sanad_numm_lbl"
        Me.sanad_numm_lbl.Size = New System.Drawing.Size(65, 23)
        Me.sanad_numm_lbl.TabIndex = 633
        Me.sanad_numm_lbl.Text = "-"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.SaresiddateDataGridViewTextBoxColumn, Me.DaryaftdateDataGridViewTextBoxColumn, Me.SerialDataGridViewTextBoxColumn, Me.QestamountDataGridViewTextBoxColumn, Me.mandeh})
        Me.DataGridView1.DataSource = Me.AqsatBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(7, 328)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(714, 166)
        Me.DataGridView1.TabIndex = 605
        Me.DataGridView1.TabStop = False
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "کد سند"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumDataGridViewTextBoxColumn.Width = 65
        '
        'SaresiddateDataGridViewTextBoxColumn
        '
        Me.SaresiddateDataGridViewTextBoxColumn.DataPropertyName = "saresid_date"
        Me.SaresiddateDataGridViewTextBoxColumn.HeaderText = "سررسید"
        Me.SaresiddateDataGridViewTextBoxColumn.Name = "SaresiddateDataGridViewTextBoxColumn"
        Me.SaresiddateDataGridViewTextBoxColumn.ReadOnly = True
        Me.SaresiddateDataGridViewTextBoxColumn.Width = 95
        '
        'DaryaftdateDataGridViewTextBoxColumn
        '
        Me.DaryaftdateDataGridViewTextBoxColumn.DataPropertyName = "daryaft_date"
        Me.DaryaftdateDataGridViewTextBoxColumn.HeaderText = "تاربخ دریافت"
        Me.DaryaftdateDataGridViewTextBoxColumn.Name = "DaryaftdateDataGridViewTextBoxColumn"
        Me.DaryaftdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SerialDataGridViewTextBoxColumn
        '
        Me.SerialDataGridViewTextBoxColumn.DataPropertyName = "serial"
        Me.SerialDataGridViewTextBoxColumn.HeaderText = "سریال برگه"
        Me.SerialDataGridViewTextBoxColumn.Name = "SerialDataGridViewTextBoxColumn"
        Me.SerialDataGridViewTextBoxColumn.ReadOnly = True
        Me.SerialDataGridViewTextBoxColumn.Width = 85
        '
        'QestamountDataGridViewTextBoxColumn
        '
        Me.QestamountDataGridViewTextBoxColumn.DataPropertyName = "qest_amount"
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.QestamountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.QestamountDataGridViewTextBoxColumn.HeaderText = "مبلغ اقساط"
        Me.QestamountDataGridViewTextBoxColumn.Name = "QestamountDataGridViewTextBoxColumn"
        Me.QestamountDataGridViewTextBoxColumn.ReadOnly = True
        Me.QestamountDataGridViewTextBoxColumn.Width = 150
        '
        'mandeh
        '
        Me.mandeh.DataPropertyName = "mandeh"
        Me.mandeh.HeaderText = "مانده"
        Me.mandeh.Name = "mandeh"
        Me.mandeh.ReadOnly = True
        Me.mandeh.Width = 150
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Location = New System.Drawing.Point(252, 493)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(469, 25)
        Me.Panel6.TabIndex = 614
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(13, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(446, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "کاربر عزیز: لطفا حکم  دیرکرد  را از مجتهد خودتان بپرسید تا خدای ناکرده دچار ربا و" &
    "مال حرام نشوید."
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(595, 531)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(126, 31)
        Me.Button3.TabIndex = 617
        Me.Button3.Text = "نظر قرآن درباره ربا"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(649, 295)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 32)
        Me.Button8.TabIndex = 837
        Me.Button8.TabStop = False
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'help_cmenu
        '
        Me.help_cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem, Me.نکاتتکمیلیToolStripMenuItem, Me.ToolStripSeparator10, Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem, Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem, Me.ToolStripSeparator11, Me.روشتسویهوامهاToolStripMenuItem})
        Me.help_cmenu.Name = "help_cmenu"
        Me.help_cmenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.help_cmenu.ShowImageMargin = False
        Me.help_cmenu.Size = New System.Drawing.Size(306, 126)
        '
        'روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem
        '
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Name = "روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem"
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Text = "روش دریافت اقساط وام"
        '
        'نکاتتکمیلیToolStripMenuItem
        '
        Me.نکاتتکمیلیToolStripMenuItem.Name = "نکاتتکمیلیToolStripMenuItem"
        Me.نکاتتکمیلیToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.نکاتتکمیلیToolStripMenuItem.Text = "آشنایی با وضعیت وام و وضعیت اقساط"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(302, 6)
        '
        'روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem
        '
        Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Name = "روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem"
        Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Text = "نکات تکمیلی دریافت اقساط"
        '
        'روشپرداختچکخودمانبهمشتریToolStripMenuItem
        '
        Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem.Name = "روشپرداختچکخودمانبهمشتریToolStripMenuItem"
        Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem.Text = "روش تنظیم و جابه جا کردن ستون های دریافت اقساط"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(302, 6)
        '
        'روشتسویهوامهاToolStripMenuItem
        '
        Me.روشتسویهوامهاToolStripMenuItem.Name = "روشتسویهوامهاToolStripMenuItem"
        Me.روشتسویهوامهاToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.روشتسویهوامهاToolStripMenuItem.Text = "روش تسویه وام ها"
        '
        'VamTableAdapter
        '
        Me.VamTableAdapter.ClearBeforeFill = True
        '
        'AqsatTableAdapter
        '
        Me.AqsatTableAdapter.ClearBeforeFill = True
        '
        'vam_aqsat_naqd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(727, 668)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.sandoq_code)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.girandeh_hesab_num)
        Me.Controls.Add(NumLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "vam_aqsat_naqd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "دریافت اقساط بصورت نقدی"
        CType(Me.AqsatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.C1TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ver_PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.help_cmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_4_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_4_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents sarresid_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_4_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents girandeh_hesab_num As System.Windows.Forms.TextBox
    Friend WithEvents take_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents vam_code As System.Windows.Forms.TextBox
    Friend WithEvents serial_textbox As System.Windows.Forms.TextBox
    Friend WithEvents girandeh_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents VamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VamTableAdapter As zaltatra.cyvoroTableAdapters.vamTableAdapter
    Friend WithEvents sandoq_name As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_code As System.Windows.Forms.TextBox
    Friend WithEvents dirkard_tedad_rooz As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents mablaq_dirkard As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Naqd_mablaqLabel As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents print_button As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents لیستاقساطپرداختیمشتریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vam_price As System.Windows.Forms.TextBox
    Friend WithEvents total_bedehi As System.Windows.Forms.TextBox
    Friend WithEvents karmozd_sum As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents total_mandeh_bedehi As System.Windows.Forms.TextBox
    Friend WithEvents total_given_aqsat As System.Windows.Forms.TextBox
    Friend WithEvents MandehDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents sanad_numm_lbl As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents AqsatTableAdapter As zaltatra.cyvoroTableAdapters.aqsatTableAdapter
    Friend WithEvents AqsatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents چاپسندحسابداریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپرسیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaresiddateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaryaftdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QestamountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mandeh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents dirkard_ruzanehLabel22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ver_PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents help_cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نکاتتکمیلیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشپرداختچکخودمانبهمشتریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents روشتسویهوامهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1TextBox1 As C1.Win.C1Input.C1TextBox
End Class
