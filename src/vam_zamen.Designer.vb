<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_zamen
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
        Dim Check_recive_dateLabel As System.Windows.Forms.Label
        Dim Code_shobeh_bankLabel As System.Windows.Forms.Label
        Dim Bank_nameLabel As System.Windows.Forms.Label
        Dim Check_mablaqLabel As System.Windows.Forms.Label
        Dim txt_c_sanadLabel1 As System.Windows.Forms.Label
        Dim txt_acc_numLabel1 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Acc_numLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Sand_numLabel As System.Windows.Forms.Label
        Dim Hesab_numLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim NumLabel As System.Windows.Forms.Label
        Dim Zamen2Label As System.Windows.Forms.Label
        Dim Zamen1Label As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vam_zamen))
        Me.Vam_zamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txt_c_melli = New System.Windows.Forms.MaskedTextBox()
        Me.sefteh_mabalaq_tb = New C1.Win.C1Input.C1TextBox()
        Me.check_mablaq_tb = New C1.Win.C1Input.C1TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.date_sefteh = New System.Windows.Forms.MaskedTextBox()
        Me.Zamen_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.txt_c_sanad = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txt_acc_num = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txt_sh_sh = New System.Windows.Forms.TextBox()
        Me.txt_date_check = New System.Windows.Forms.MaskedTextBox()
        Me.txt_fname = New System.Windows.Forms.TextBox()
        Me.txt_pname = New System.Windows.Forms.TextBox()
        Me.txt_num_sanad = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt_tel_m = New System.Windows.Forms.TextBox()
        Me.txt_cn_shobee = New System.Windows.Forms.TextBox()
        Me.txt_num_acc = New System.Windows.Forms.TextBox()
        Me.txt_name_bank = New System.Windows.Forms.TextBox()
        Me.txt_add = New System.Windows.Forms.TextBox()
        Me.txt_tel_h = New System.Windows.Forms.TextBox()
        Me.txt_lname = New System.Windows.Forms.TextBox()
        Me.txt_id_vam = New System.Windows.Forms.TextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.new_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.edit_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.delete_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cancel_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.print_button = New System.Windows.Forms.ToolStripDropDownButton()
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.فرمتعهدپرداختاقساطToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Vam_zamenTableAdapter = New zaltatra.cyvoroTableAdapters.vam_zamenTableAdapter()
        Me.Acc_numLabel1 = New System.Windows.Forms.Label()
        Me.VamtotalrepTableAdapter = New zaltatra.cyvoroTableAdapters.vamtotalrepTableAdapter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.help_cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشچاپاطلاعاتضامنهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Check_recive_dateLabel = New System.Windows.Forms.Label()
        Code_shobeh_bankLabel = New System.Windows.Forms.Label()
        Bank_nameLabel = New System.Windows.Forms.Label()
        Check_mablaqLabel = New System.Windows.Forms.Label()
        txt_c_sanadLabel1 = New System.Windows.Forms.Label()
        txt_acc_numLabel1 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Acc_numLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Sand_numLabel = New System.Windows.Forms.Label()
        Hesab_numLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        NumLabel = New System.Windows.Forms.Label()
        Zamen2Label = New System.Windows.Forms.Label()
        Zamen1Label = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        CType(Me.Vam_zamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.sefteh_mabalaq_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.check_mablaq_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.help_cmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'Check_recive_dateLabel
        '
        Check_recive_dateLabel.AutoSize = True
        Check_recive_dateLabel.Location = New System.Drawing.Point(275, 13)
        Check_recive_dateLabel.Name = "Check_recive_dateLabel"
        Check_recive_dateLabel.Size = New System.Drawing.Size(94, 14)
        Check_recive_dateLabel.TabIndex = 28
        Check_recive_dateLabel.Text = "تاریخ دریافت چک:"
        '
        'Code_shobeh_bankLabel
        '
        Code_shobeh_bankLabel.AutoSize = True
        Code_shobeh_bankLabel.Location = New System.Drawing.Point(275, 68)
        Code_shobeh_bankLabel.Name = "Code_shobeh_bankLabel"
        Code_shobeh_bankLabel.Size = New System.Drawing.Size(84, 14)
        Code_shobeh_bankLabel.TabIndex = 34
        Code_shobeh_bankLabel.Text = "نام و کد شعبه:"
        '
        'Bank_nameLabel
        '
        Bank_nameLabel.AutoSize = True
        Bank_nameLabel.Location = New System.Drawing.Point(275, 40)
        Bank_nameLabel.Name = "Bank_nameLabel"
        Bank_nameLabel.Size = New System.Drawing.Size(51, 14)
        Bank_nameLabel.TabIndex = 32
        Bank_nameLabel.Text = "نام بانک:"
        '
        'Check_mablaqLabel
        '
        Check_mablaqLabel.AutoSize = True
        Check_mablaqLabel.Location = New System.Drawing.Point(275, 152)
        Check_mablaqLabel.Name = "Check_mablaqLabel"
        Check_mablaqLabel.Size = New System.Drawing.Size(56, 14)
        Check_mablaqLabel.TabIndex = 24
        Check_mablaqLabel.Text = "مبلغ چک:"
        '
        'txt_c_sanadLabel1
        '
        txt_c_sanadLabel1.AutoSize = True
        txt_c_sanadLabel1.Location = New System.Drawing.Point(275, 123)
        txt_c_sanadLabel1.Name = "Label6"
        txt_c_sanadLabel1.Size = New System.Drawing.Size(71, 14)
        txt_c_sanadLabel1.TabIndex = 54
        txt_c_sanadLabel1.Text = "شماره سند:"
        '
        'txt_acc_numLabel1
        '
        txt_acc_numLabel1.AutoSize = True
        txt_acc_numLabel1.Location = New System.Drawing.Point(275, 96)
        txt_acc_numLabel1.Name = "Label7"
        txt_acc_numLabel1.Size = New System.Drawing.Size(83, 14)
        txt_acc_numLabel1.TabIndex = 56
        txt_acc_numLabel1.Text = "شماره حساب:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label8.Location = New System.Drawing.Point(144, 3)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(31, 13)
        Label8.TabIndex = 365
        Label8.Text = "زمان:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label9.Location = New System.Drawing.Point(431, 2)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(32, 13)
        Label9.TabIndex = 363
        Label9.Text = "تاریخ:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label10.Location = New System.Drawing.Point(655, 3)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(47, 13)
        Label10.TabIndex = 361
        Label10.Text = "نام کاربر:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(275, 274)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(120, 14)
        Label13.TabIndex = 608
        Label13.Text = "امضا کننده / توضیحات:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(275, 189)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(103, 14)
        Label11.TabIndex = 607
        Label11.Text = "تاریخ دریافت سفته:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(275, 215)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(48, 14)
        Label12.TabIndex = 604
        Label12.Text = "شماره :"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(275, 244)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(65, 14)
        Label16.TabIndex = 605
        Label16.Text = "مبلغ سفته:"
        '
        'Acc_numLabel
        '
        Acc_numLabel.AutoSize = True
        Acc_numLabel.Location = New System.Drawing.Point(681, 634)
        Acc_numLabel.Name = "Acc_numLabel"
        Acc_numLabel.Size = New System.Drawing.Size(50, 13)
        Acc_numLabel.TabIndex = 57
        Acc_numLabel.Text = "acc num:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(587, 201)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(105, 14)
        Label2.TabIndex = 47
        Label2.Text = "شماره شناسنامه :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(587, 228)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(54, 14)
        Label1.TabIndex = 48
        Label1.Text = "کد ملی :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(587, 174)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(47, 14)
        Label3.TabIndex = 46
        Label3.Text = "نام پدر :"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(590, 311)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(43, 14)
        Label4.TabIndex = 50
        Label4.Text = "آدرس :"
        '
        'Sand_numLabel
        '
        Sand_numLabel.AutoSize = True
        Sand_numLabel.Location = New System.Drawing.Point(587, 282)
        Sand_numLabel.Name = "Sand_numLabel"
        Sand_numLabel.Size = New System.Drawing.Size(45, 14)
        Sand_numLabel.TabIndex = 38
        Sand_numLabel.Text = "موبایل :"
        '
        'Hesab_numLabel
        '
        Hesab_numLabel.AutoSize = True
        Hesab_numLabel.Location = New System.Drawing.Point(587, 255)
        Hesab_numLabel.Name = "Hesab_numLabel"
        Hesab_numLabel.Size = New System.Drawing.Size(37, 14)
        Hesab_numLabel.TabIndex = 36
        Hesab_numLabel.Text = "تلفن :"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(588, 38)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(67, 14)
        Label5.TabIndex = 52
        Label5.Text = "شماره وام :"
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(588, 11)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(51, 14)
        NumLabel.TabIndex = 557
        NumLabel.Text = "کد سند:"
        '
        'Zamen2Label
        '
        Zamen2Label.AutoSize = True
        Zamen2Label.Location = New System.Drawing.Point(588, 147)
        Zamen2Label.Name = "Zamen2Label"
        Zamen2Label.Size = New System.Drawing.Size(80, 14)
        Zamen2Label.TabIndex = 26
        Zamen2Label.Text = "نام خانوادگی :"
        '
        'Zamen1Label
        '
        Zamen1Label.AutoSize = True
        Zamen1Label.Location = New System.Drawing.Point(588, 120)
        Zamen1Label.Name = "Zamen1Label"
        Zamen1Label.Size = New System.Drawing.Size(29, 14)
        Zamen1Label.TabIndex = 24
        Zamen1Label.Text = "نام :"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(588, 67)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(78, 14)
        Label14.TabIndex = 1
        Label14.Text = "وضعیت ضامن:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(269, 157)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(65, 13)
        Label15.TabIndex = 54
        Label15.Text = "شماره سند:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(269, 185)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(52, 13)
        Label17.TabIndex = 24
        Label17.Text = "مبلغ چک:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(269, 130)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(75, 13)
        Label18.TabIndex = 56
        Label18.Text = "شماره حساب:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(269, 74)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(47, 13)
        Label19.TabIndex = 32
        Label19.Text = "نام بانک:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(269, 102)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(76, 13)
        Label20.TabIndex = 34
        Label20.Text = "نام و کد شعبه:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(269, 47)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(86, 13)
        Label21.TabIndex = 28
        Label21.Text = "تاریخ دریافت چک:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(269, 278)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(61, 13)
        Label22.TabIndex = 605
        Label22.Text = "مبلغ سفته:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(269, 249)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(44, 13)
        Label23.TabIndex = 604
        Label23.Text = "شماره :"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(269, 223)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(95, 13)
        Label24.TabIndex = 607
        Label24.Text = "تاریخ دریافت سفته:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(264, -55)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(65, 13)
        Label25.TabIndex = 54
        Label25.Text = "شماره سند:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(264, -26)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(52, 13)
        Label26.TabIndex = 24
        Label26.Text = "مبلغ چک:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(264, -82)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(75, 13)
        Label27.TabIndex = 56
        Label27.Text = "شماره حساب:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(264, -138)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(47, 13)
        Label28.TabIndex = 32
        Label28.Text = "نام بانک:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(264, -110)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(76, 13)
        Label29.TabIndex = 34
        Label29.Text = "نام و کد شعبه:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(264, -165)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(86, 13)
        Label30.TabIndex = 28
        Label30.Text = "تاریخ دریافت چک:"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(264, 66)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(61, 13)
        Label31.TabIndex = 605
        Label31.Text = "مبلغ سفته:"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(264, 37)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(44, 13)
        Label32.TabIndex = 604
        Label32.Text = "شماره :"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(264, 11)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(95, 13)
        Label33.TabIndex = 607
        Label33.Text = "تاریخ دریافت سفته:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(264, 96)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(109, 13)
        Label34.TabIndex = 608
        Label34.Text = "امضا کننده / توضیحات:"
        '
        'Vam_zamenBindingSource
        '
        Me.Vam_zamenBindingSource.DataMember = "vam_zamen"
        Me.Vam_zamenBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txt_c_melli)
        Me.Panel4.Controls.Add(Me.sefteh_mabalaq_tb)
        Me.Panel4.Controls.Add(Me.check_mablaq_tb)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Label14)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Label13)
        Me.Panel4.Controls.Add(Me.date_sefteh)
        Me.Panel4.Controls.Add(Me.Zamen_typeComboBox)
        Me.Panel4.Controls.Add(Label11)
        Me.Panel4.Controls.Add(Label12)
        Me.Panel4.Controls.Add(Label16)
        Me.Panel4.Controls.Add(Me.txt_c_sanad)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.txt_acc_num)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Label2)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.txt_sh_sh)
        Me.Panel4.Controls.Add(Me.txt_date_check)
        Me.Panel4.Controls.Add(Me.txt_fname)
        Me.Panel4.Controls.Add(Check_recive_dateLabel)
        Me.Panel4.Controls.Add(Me.txt_pname)
        Me.Panel4.Controls.Add(Code_shobeh_bankLabel)
        Me.Panel4.Controls.Add(Label1)
        Me.Panel4.Controls.Add(Me.txt_num_sanad)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Bank_nameLabel)
        Me.Panel4.Controls.Add(Label3)
        Me.Panel4.Controls.Add(txt_acc_numLabel1)
        Me.Panel4.Controls.Add(Me.txt_tel_m)
        Me.Panel4.Controls.Add(Check_mablaqLabel)
        Me.Panel4.Controls.Add(Zamen1Label)
        Me.Panel4.Controls.Add(Me.txt_cn_shobee)
        Me.Panel4.Controls.Add(Label4)
        Me.Panel4.Controls.Add(Me.txt_num_acc)
        Me.Panel4.Controls.Add(Sand_numLabel)
        Me.Panel4.Controls.Add(Me.txt_name_bank)
        Me.Panel4.Controls.Add(Zamen2Label)
        Me.Panel4.Controls.Add(txt_c_sanadLabel1)
        Me.Panel4.Controls.Add(Me.txt_add)
        Me.Panel4.Controls.Add(Me.txt_tel_h)
        Me.Panel4.Controls.Add(Label5)
        Me.Panel4.Controls.Add(NumLabel)
        Me.Panel4.Controls.Add(Me.txt_lname)
        Me.Panel4.Controls.Add(Me.txt_id_vam)
        Me.Panel4.Controls.Add(Hesab_numLabel)
        Me.Panel4.Enabled = False
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Panel4.Location = New System.Drawing.Point(7, 33)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(698, 346)
        Me.Panel4.TabIndex = 0
        '
        'txt_c_melli
        '
        Me.txt_c_melli.BackColor = System.Drawing.Color.White
        Me.txt_c_melli.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "c_melli", True))
        Me.txt_c_melli.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_c_melli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_c_melli.HidePromptOnLeave = True
        Me.txt_c_melli.Location = New System.Drawing.Point(403, 225)
        Me.txt_c_melli.Mask = "0000000000"
        Me.txt_c_melli.Name = "txt_c_melli"
        Me.txt_c_melli.Size = New System.Drawing.Size(181, 22)
        Me.txt_c_melli.TabIndex = 5
        Me.txt_c_melli.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'sefteh_mabalaq_tb
        '
        Me.sefteh_mabalaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Vam_zamenBindingSource, "sefteh_mablaq", True))
        Me.sefteh_mabalaq_tb.DataType = GetType(Double)
        Me.sefteh_mabalaq_tb.DisableOnNoData = False
        Me.sefteh_mabalaq_tb.DisplayFormat.CustomFormat = "c0"
        Me.sefteh_mabalaq_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sefteh_mabalaq_tb.EditFormat.CustomFormat = "c0"
        Me.sefteh_mabalaq_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sefteh_mabalaq_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sefteh_mabalaq_tb.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.sefteh_mabalaq_tb.Location = New System.Drawing.Point(91, 240)
        Me.sefteh_mabalaq_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.sefteh_mabalaq_tb.Name = "sefteh_mabalaq_tb"
        Me.sefteh_mabalaq_tb.NullText = "0"
        Me.sefteh_mabalaq_tb.Size = New System.Drawing.Size(181, 23)
        Me.sefteh_mabalaq_tb.TabIndex = 17
        Me.sefteh_mabalaq_tb.Tag = Nothing
        '
        'check_mablaq_tb
        '
        Me.check_mablaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Vam_zamenBindingSource, "check_mablaq", True))
        Me.check_mablaq_tb.DataType = GetType(Double)
        Me.check_mablaq_tb.DisableOnNoData = False
        Me.check_mablaq_tb.DisplayFormat.CustomFormat = "c0"
        Me.check_mablaq_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.check_mablaq_tb.EditFormat.CustomFormat = "c0"
        Me.check_mablaq_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.check_mablaq_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.check_mablaq_tb.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.check_mablaq_tb.Location = New System.Drawing.Point(91, 147)
        Me.check_mablaq_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.check_mablaq_tb.Name = "check_mablaq_tb"
        Me.check_mablaq_tb.NullText = "0"
        Me.check_mablaq_tb.Size = New System.Drawing.Size(181, 23)
        Me.check_mablaq_tb.TabIndex = 14
        Me.check_mablaq_tb.Tag = Nothing
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(8, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(393, 1)
        Me.Panel1.TabIndex = 610
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(91, 184)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 24)
        Me.Button2.TabIndex = 13
        Me.Button2.TabStop = False
        Me.Button2.Text = "تاریخ امروز"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'date_sefteh
        '
        Me.date_sefteh.BackColor = System.Drawing.Color.White
        Me.date_sefteh.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "sefteh_recive_date", True))
        Me.date_sefteh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.date_sefteh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.date_sefteh.Location = New System.Drawing.Point(170, 184)
        Me.date_sefteh.Mask = "0000/99/99"
        Me.date_sefteh.Name = "date_sefteh"
        Me.date_sefteh.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.date_sefteh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.date_sefteh.Size = New System.Drawing.Size(102, 22)
        Me.date_sefteh.TabIndex = 15
        Me.date_sefteh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.date_sefteh.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Zamen_typeComboBox
        '
        Me.Zamen_typeComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Zamen_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "zamen_type", True))
        Me.Zamen_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Zamen_typeComboBox.FormattingEnabled = True
        Me.Zamen_typeComboBox.Items.AddRange(New Object() {"عضو صندوق", "غیر عضو"})
        Me.Zamen_typeComboBox.Location = New System.Drawing.Point(403, 62)
        Me.Zamen_typeComboBox.Name = "Zamen_typeComboBox"
        Me.Zamen_typeComboBox.Size = New System.Drawing.Size(181, 22)
        Me.Zamen_typeComboBox.TabIndex = 0
        '
        'txt_c_sanad
        '
        Me.txt_c_sanad.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txt_c_sanad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "num", True))
        Me.txt_c_sanad.Enabled = False
        Me.txt_c_sanad.Location = New System.Drawing.Point(403, 8)
        Me.txt_c_sanad.MaxLength = 250
        Me.txt_c_sanad.Name = "txt_c_sanad"
        Me.txt_c_sanad.ReadOnly = True
        Me.txt_c_sanad.Size = New System.Drawing.Size(181, 22)
        Me.txt_c_sanad.TabIndex = 558
        Me.txt_c_sanad.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "emzakonandeh", True))
        Me.TextBox1.Location = New System.Drawing.Point(5, 270)
        Me.TextBox1.MaxLength = 250
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(267, 22)
        Me.TextBox1.TabIndex = 18
        '
        'txt_acc_num
        '
        Me.txt_acc_num.BackColor = System.Drawing.Color.Gainsboro
        Me.txt_acc_num.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "acc_num", True))
        Me.txt_acc_num.Location = New System.Drawing.Point(403, 89)
        Me.txt_acc_num.MaxLength = 250
        Me.txt_acc_num.Name = "txt_acc_num"
        Me.txt_acc_num.ReadOnly = True
        Me.txt_acc_num.Size = New System.Drawing.Size(181, 22)
        Me.txt_acc_num.TabIndex = 2
        Me.txt_acc_num.TabStop = False
        Me.txt_acc_num.Text = "0"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "sefteh_number", True))
        Me.TextBox2.Location = New System.Drawing.Point(91, 211)
        Me.TextBox2.MaxLength = 100
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(181, 22)
        Me.TextBox2.TabIndex = 16
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(91, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 24)
        Me.Button3.TabIndex = 18
        Me.Button3.TabStop = False
        Me.Button3.Text = "تاریخ امروز"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txt_sh_sh
        '
        Me.txt_sh_sh.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "sh_sh", True))
        Me.txt_sh_sh.Location = New System.Drawing.Point(403, 198)
        Me.txt_sh_sh.MaxLength = 50
        Me.txt_sh_sh.Name = "txt_sh_sh"
        Me.txt_sh_sh.Size = New System.Drawing.Size(181, 22)
        Me.txt_sh_sh.TabIndex = 4
        '
        'txt_date_check
        '
        Me.txt_date_check.BackColor = System.Drawing.Color.White
        Me.txt_date_check.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "check_recive_date", True))
        Me.txt_date_check.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_date_check.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_date_check.Location = New System.Drawing.Point(168, 8)
        Me.txt_date_check.Mask = "0000/99/99"
        Me.txt_date_check.Name = "txt_date_check"
        Me.txt_date_check.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.txt_date_check.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txt_date_check.Size = New System.Drawing.Size(104, 22)
        Me.txt_date_check.TabIndex = 9
        Me.txt_date_check.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_date_check.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'txt_fname
        '
        Me.txt_fname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "n_zamen", True))
        Me.txt_fname.Location = New System.Drawing.Point(403, 117)
        Me.txt_fname.MaxLength = 250
        Me.txt_fname.Name = "txt_fname"
        Me.txt_fname.Size = New System.Drawing.Size(181, 22)
        Me.txt_fname.TabIndex = 1
        '
        'txt_pname
        '
        Me.txt_pname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "p_name", True))
        Me.txt_pname.Location = New System.Drawing.Point(403, 171)
        Me.txt_pname.MaxLength = 50
        Me.txt_pname.Name = "txt_pname"
        Me.txt_pname.Size = New System.Drawing.Size(181, 22)
        Me.txt_pname.TabIndex = 3
        '
        'txt_num_sanad
        '
        Me.txt_num_sanad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "sanad_num", True))
        Me.txt_num_sanad.Location = New System.Drawing.Point(91, 120)
        Me.txt_num_sanad.MaxLength = 50
        Me.txt_num_sanad.Name = "txt_num_sanad"
        Me.txt_num_sanad.Size = New System.Drawing.Size(181, 22)
        Me.txt_num_sanad.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(590, 88)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.TabStop = False
        Me.Button1.Text = "ش حساب:"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txt_tel_m
        '
        Me.txt_tel_m.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "tel_m", True))
        Me.txt_tel_m.Location = New System.Drawing.Point(403, 279)
        Me.txt_tel_m.MaxLength = 50
        Me.txt_tel_m.Name = "txt_tel_m"
        Me.txt_tel_m.Size = New System.Drawing.Size(181, 22)
        Me.txt_tel_m.TabIndex = 7
        '
        'txt_cn_shobee
        '
        Me.txt_cn_shobee.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "code_shobeh_bank", True))
        Me.txt_cn_shobee.Location = New System.Drawing.Point(91, 65)
        Me.txt_cn_shobee.MaxLength = 100
        Me.txt_cn_shobee.Name = "txt_cn_shobee"
        Me.txt_cn_shobee.Size = New System.Drawing.Size(181, 22)
        Me.txt_cn_shobee.TabIndex = 11
        '
        'txt_num_acc
        '
        Me.txt_num_acc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "hesab_num", True))
        Me.txt_num_acc.Location = New System.Drawing.Point(91, 93)
        Me.txt_num_acc.MaxLength = 50
        Me.txt_num_acc.Name = "txt_num_acc"
        Me.txt_num_acc.Size = New System.Drawing.Size(181, 22)
        Me.txt_num_acc.TabIndex = 12
        '
        'txt_name_bank
        '
        Me.txt_name_bank.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "bank_name", True))
        Me.txt_name_bank.Location = New System.Drawing.Point(91, 37)
        Me.txt_name_bank.MaxLength = 100
        Me.txt_name_bank.Name = "txt_name_bank"
        Me.txt_name_bank.Size = New System.Drawing.Size(181, 22)
        Me.txt_name_bank.TabIndex = 10
        '
        'txt_add
        '
        Me.txt_add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "address", True))
        Me.txt_add.Location = New System.Drawing.Point(5, 306)
        Me.txt_add.MaxLength = 500
        Me.txt_add.Name = "txt_add"
        Me.txt_add.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_add.Size = New System.Drawing.Size(579, 22)
        Me.txt_add.TabIndex = 8
        '
        'txt_tel_h
        '
        Me.txt_tel_h.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "tel_h", True))
        Me.txt_tel_h.Location = New System.Drawing.Point(403, 252)
        Me.txt_tel_h.MaxLength = 50
        Me.txt_tel_h.Name = "txt_tel_h"
        Me.txt_tel_h.Size = New System.Drawing.Size(181, 22)
        Me.txt_tel_h.TabIndex = 6
        '
        'txt_lname
        '
        Me.txt_lname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "f_zamen", True))
        Me.txt_lname.Location = New System.Drawing.Point(403, 144)
        Me.txt_lname.MaxLength = 250
        Me.txt_lname.Name = "txt_lname"
        Me.txt_lname.Size = New System.Drawing.Size(181, 22)
        Me.txt_lname.TabIndex = 2
        '
        'txt_id_vam
        '
        Me.txt_id_vam.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txt_id_vam.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "id_sanad", True))
        Me.txt_id_vam.Enabled = False
        Me.txt_id_vam.Location = New System.Drawing.Point(403, 35)
        Me.txt_id_vam.MaxLength = 250
        Me.txt_id_vam.Name = "txt_id_vam"
        Me.txt_id_vam.ReadOnly = True
        Me.txt_id_vam.Size = New System.Drawing.Size(181, 22)
        Me.txt_id_vam.TabIndex = 0
        Me.txt_id_vam.TabStop = False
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.new_butt, Me.ToolStripSeparator1, Me.edit_butt, Me.ToolStripSeparator7, Me.delete_butt, Me.ToolStripSeparator2, Me.save_butt, Me.ToolStripSeparator3, Me.cancel_butt, Me.ToolStripSeparator6, Me.print_button, Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(711, 33)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.TabStop = True
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 33)
        '
        'new_butt
        '
        Me.new_butt.ForeColor = System.Drawing.Color.Black
        Me.new_butt.Image = CType(resources.GetObject("new_butt.Image"), System.Drawing.Image)
        Me.new_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.new_butt.Name = "new_butt"
        Me.new_butt.Size = New System.Drawing.Size(98, 30)
        Me.new_butt.Text = "ضامن جدید F2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'edit_butt
        '
        Me.edit_butt.ForeColor = System.Drawing.Color.Black
        Me.edit_butt.Image = CType(resources.GetObject("edit_butt.Image"), System.Drawing.Image)
        Me.edit_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.edit_butt.Name = "edit_butt"
        Me.edit_butt.Size = New System.Drawing.Size(115, 30)
        Me.edit_butt.Text = "اصلاح اطلاعات F3"
        Me.edit_butt.ToolTipText = "اصلاح اطلاعات F3"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 33)
        '
        'delete_butt
        '
        Me.delete_butt.Image = CType(resources.GetObject("delete_butt.Image"), System.Drawing.Image)
        Me.delete_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.delete_butt.Name = "delete_butt"
        Me.delete_butt.Size = New System.Drawing.Size(96, 30)
        Me.delete_butt.Text = "حذف ردیف F4"
        Me.delete_butt.ToolTipText = "اصلاح اطلاعات F3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 33)
        '
        'save_butt
        '
        Me.save_butt.Enabled = False
        Me.save_butt.ForeColor = System.Drawing.Color.Black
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
        Me.cancel_butt.ForeColor = System.Drawing.Color.Black
        Me.cancel_butt.Image = CType(resources.GetObject("cancel_butt.Image"), System.Drawing.Image)
        Me.cancel_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_butt.Name = "cancel_butt"
        Me.cancel_butt.Size = New System.Drawing.Size(79, 30)
        Me.cancel_butt.Text = "انصراف F6"
        Me.cancel_butt.ToolTipText = "لغو اطلاعاتی که هنوز ذخیره نشده اند"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 33)
        '
        'print_button
        '
        Me.print_button.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.چاپاطلاعاتواموضامنینToolStripMenuItem, Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem, Me.ToolStripSeparator8, Me.فرمتعهدپرداختاقساطToolStripMenuItem})
        Me.print_button.ForeColor = System.Drawing.Color.Black
        Me.print_button.Image = CType(resources.GetObject("print_button.Image"), System.Drawing.Image)
        Me.print_button.ImageTransparentColor = System.Drawing.Color.Black
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(72, 30)
        Me.print_button.Text = "چاپ F7"
        '
        'چاپاطلاعاتواموضامنینToolStripMenuItem
        '
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem.Name = "چاپاطلاعاتواموضامنینToolStripMenuItem"
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem.Tag = "41"
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem.Text = "چاپ اطلاعات وام وضامنین بصورت افقی"
        '
        'چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem
        '
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Name = "چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem"
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Tag = "42"
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Text = "چاپ اطلاعات وام وضامنین بصورت عمودی"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(280, 6)
        '
        'فرمتعهدپرداختاقساطToolStripMenuItem
        '
        Me.فرمتعهدپرداختاقساطToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.فرمتعهدپرداختاقساطToolStripMenuItem.Name = "فرمتعهدپرداختاقساطToolStripMenuItem"
        Me.فرمتعهدپرداختاقساطToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.فرمتعهدپرداختاقساطToolStripMenuItem.Tag = "43"
        Me.فرمتعهدپرداختاقساطToolStripMenuItem.Text = "فرم تعهد پرداخت اقساط همراه با ضامن ها"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.RefreshToolStripMenuItem_Image
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(130, 20)
        Me.ToolStripButton1.Text = "تنظیمات هشدارها F8"
        Me.ToolStripButton1.ToolTipText = "ذخیره تغییرات امنیتی"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 33)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(Me.System_timeLabel1)
        Me.Panel2.Controls.Add(Me.Operator_numLabel1)
        Me.Panel2.Controls.Add(Me.System_dateLabel1)
        Me.Panel2.Controls.Add(Label10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 528)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(711, 24)
        Me.Panel2.TabIndex = 57
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "system_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_timeLabel1.Location = New System.Drawing.Point(64, 2)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(75, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Operator_numLabel1.Location = New System.Drawing.Point(498, 2)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(151, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "system_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_dateLabel1.Location = New System.Drawing.Point(281, 2)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(144, 23)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 373)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(699, 150)
        Me.DataGridView1.TabIndex = 57
        '
        'Vam_zamenTableAdapter
        '
        Me.Vam_zamenTableAdapter.ClearBeforeFill = True
        '
        'Acc_numLabel1
        '
        Me.Acc_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_zamenBindingSource, "acc_num", True))
        Me.Acc_numLabel1.Location = New System.Drawing.Point(603, 634)
        Me.Acc_numLabel1.Name = "Acc_numLabel1"
        Me.Acc_numLabel1.Size = New System.Drawing.Size(72, 23)
        Me.Acc_numLabel1.TabIndex = 58
        Me.Acc_numLabel1.Text = "Label14"
        '
        'VamtotalrepTableAdapter
        '
        Me.VamtotalrepTableAdapter.ClearBeforeFill = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Label25)
        Me.Panel3.Controls.Add(Label26)
        Me.Panel3.Controls.Add(Label27)
        Me.Panel3.Controls.Add(Label28)
        Me.Panel3.Controls.Add(Label29)
        Me.Panel3.Controls.Add(Label34)
        Me.Panel3.Controls.Add(Label30)
        Me.Panel3.Controls.Add(Label31)
        Me.Panel3.Controls.Add(Label32)
        Me.Panel3.Controls.Add(Label33)
        Me.Panel3.Location = New System.Drawing.Point(4, 211)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(393, 1)
        Me.Panel3.TabIndex = 610
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(-1, -1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(393, 1)
        Me.Panel5.TabIndex = 610
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(4, 33)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 27)
        Me.Button4.TabIndex = 694
        Me.Button4.TabStop = False
        Me.Button4.Text = "راهنما"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'help_cmenu
        '
        Me.help_cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem, Me.روشچاپاطلاعاتضامنهاToolStripMenuItem})
        Me.help_cmenu.Name = "help_cmenu"
        Me.help_cmenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.help_cmenu.ShowImageMargin = False
        Me.help_cmenu.Size = New System.Drawing.Size(189, 48)
        '
        'روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem
        '
        Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem.Name = "روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem"
        Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem.Text = "روش ثبت اطلاعات ضامن ها"
        '
        'روشچاپاطلاعاتضامنهاToolStripMenuItem
        '
        Me.روشچاپاطلاعاتضامنهاToolStripMenuItem.Name = "روشچاپاطلاعاتضامنهاToolStripMenuItem"
        Me.روشچاپاطلاعاتضامنهاToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.روشچاپاطلاعاتضامنهاToolStripMenuItem.Text = "روش چاپ اطلاعات ضامن ها"
        '
        'vam_zamen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(711, 552)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Acc_numLabel)
        Me.Controls.Add(Me.Acc_numLabel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label22)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Label21)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "vam_zamen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اطلاعات ضامن "
        CType(Me.Vam_zamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.sefteh_mabalaq_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.check_mablaq_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.help_cmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_date_check As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_cn_shobee As System.Windows.Forms.TextBox
    Friend WithEvents txt_name_bank As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents new_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents edit_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents delete_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents print_button As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txt_num_sanad As System.Windows.Forms.TextBox
    Friend WithEvents txt_num_acc As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents date_sefteh As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Vam_zamenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vam_zamenTableAdapter As zaltatra.cyvoroTableAdapters.vam_zamenTableAdapter
    Friend WithEvents Acc_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VamtotalrepTableAdapter As zaltatra.cyvoroTableAdapters.vamtotalrepTableAdapter
    Friend WithEvents چاپاطلاعاتواموضامنینToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents فرمتعهدپرداختاقساطToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sefteh_mabalaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents check_mablaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents txt_c_melli As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zamen_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents txt_c_sanad As System.Windows.Forms.TextBox
    Friend WithEvents txt_acc_num As System.Windows.Forms.TextBox
    Friend WithEvents txt_fname As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txt_lname As System.Windows.Forms.TextBox
    Friend WithEvents txt_id_vam As System.Windows.Forms.TextBox
    Friend WithEvents txt_tel_h As System.Windows.Forms.TextBox
    Friend WithEvents txt_add As System.Windows.Forms.TextBox
    Friend WithEvents txt_tel_m As System.Windows.Forms.TextBox
    Friend WithEvents txt_pname As System.Windows.Forms.TextBox
    Friend WithEvents txt_sh_sh As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents help_cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشچاپاطلاعاتضامنهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
