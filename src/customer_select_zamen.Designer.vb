<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customer_select_zamen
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
        Dim St_accountLabel As System.Windows.Forms.Label
        Dim NumLabel As System.Windows.Forms.Label
        Dim Group_nameLabel As System.Windows.Forms.Label
        Dim P_codeLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim AddLabel As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim Melli_codeLabel As System.Windows.Forms.Label
        Dim Fa_nameLabel As System.Windows.Forms.Label
        Dim L_nameLabel As System.Windows.Forms.Label
        Dim F_nameLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customer_select_zamen))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CustomerlistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.St_accountTextBox = New System.Windows.Forms.TextBox()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.auto_searchCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.msg_Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mojoodi_Label5 = New System.Windows.Forms.Label()
        Me.Customer_listTableAdapter = New zaltatra.cyvoroTableAdapters.customer_listTableAdapter()
        Me.Group_nameTextBox = New System.Windows.Forms.TextBox()
        Me.P_codeTextBox = New System.Windows.Forms.TextBox()
        Me.MobileTextBox = New System.Windows.Forms.TextBox()
        Me.AddTextBox = New System.Windows.Forms.TextBox()
        Me.TelTextBox = New System.Windows.Forms.TextBox()
        Me.Melli_codeTextBox = New System.Windows.Forms.TextBox()
        Me.Fa_nameTextBox = New System.Windows.Forms.TextBox()
        Me.L_nameTextBox = New System.Windows.Forms.TextBox()
        Me.F_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        St_accountLabel = New System.Windows.Forms.Label()
        NumLabel = New System.Windows.Forms.Label()
        Group_nameLabel = New System.Windows.Forms.Label()
        P_codeLabel = New System.Windows.Forms.Label()
        MobileLabel = New System.Windows.Forms.Label()
        AddLabel = New System.Windows.Forms.Label()
        TelLabel = New System.Windows.Forms.Label()
        Melli_codeLabel = New System.Windows.Forms.Label()
        Fa_nameLabel = New System.Windows.Forms.Label()
        L_nameLabel = New System.Windows.Forms.Label()
        F_nameLabel = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerlistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.msg_Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'St_accountLabel
        '
        St_accountLabel.AutoSize = True
        St_accountLabel.Location = New System.Drawing.Point(867, 148)
        St_accountLabel.Name = "St_accountLabel"
        St_accountLabel.Size = New System.Drawing.Size(75, 13)
        St_accountLabel.TabIndex = 487
        St_accountLabel.Text = "وضعیت حساب"
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(867, 122)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(71, 13)
        NumLabel.TabIndex = 488
        NumLabel.Text = "شماره حساب"
        '
        'Group_nameLabel
        '
        Group_nameLabel.AutoSize = True
        Group_nameLabel.Location = New System.Drawing.Point(867, 386)
        Group_nameLabel.Name = "Group_nameLabel"
        Group_nameLabel.Size = New System.Drawing.Size(68, 13)
        Group_nameLabel.TabIndex = 601
        Group_nameLabel.Text = "group name:"
        '
        'P_codeLabel
        '
        P_codeLabel.AutoSize = True
        P_codeLabel.Location = New System.Drawing.Point(867, 249)
        P_codeLabel.Name = "P_codeLabel"
        P_codeLabel.Size = New System.Drawing.Size(43, 13)
        P_codeLabel.TabIndex = 599
        P_codeLabel.Text = "p code:"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(867, 334)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(41, 13)
        MobileLabel.TabIndex = 597
        MobileLabel.Text = "mobile:"
        '
        'AddLabel
        '
        AddLabel.AutoSize = True
        AddLabel.Location = New System.Drawing.Point(867, 359)
        AddLabel.Name = "AddLabel"
        AddLabel.Size = New System.Drawing.Size(29, 13)
        AddLabel.TabIndex = 595
        AddLabel.Text = "add:"
        '
        'TelLabel
        '
        TelLabel.AutoSize = True
        TelLabel.Location = New System.Drawing.Point(867, 306)
        TelLabel.Name = "TelLabel"
        TelLabel.Size = New System.Drawing.Size(23, 13)
        TelLabel.TabIndex = 594
        TelLabel.Text = "tel:"
        '
        'Melli_codeLabel
        '
        Melli_codeLabel.AutoSize = True
        Melli_codeLabel.Location = New System.Drawing.Point(867, 276)
        Melli_codeLabel.Name = "Melli_codeLabel"
        Melli_codeLabel.Size = New System.Drawing.Size(57, 13)
        Melli_codeLabel.TabIndex = 591
        Melli_codeLabel.Text = "melli code:"
        '
        'Fa_nameLabel
        '
        Fa_nameLabel.AutoSize = True
        Fa_nameLabel.Location = New System.Drawing.Point(867, 222)
        Fa_nameLabel.Name = "Fa_nameLabel"
        Fa_nameLabel.Size = New System.Drawing.Size(50, 13)
        Fa_nameLabel.TabIndex = 589
        Fa_nameLabel.Text = "fa name:"
        '
        'L_nameLabel
        '
        L_nameLabel.AutoSize = True
        L_nameLabel.Location = New System.Drawing.Point(867, 196)
        L_nameLabel.Name = "L_nameLabel"
        L_nameLabel.Size = New System.Drawing.Size(42, 13)
        L_nameLabel.TabIndex = 587
        L_nameLabel.Text = "l name:"
        '
        'F_nameLabel
        '
        F_nameLabel.AutoSize = True
        F_nameLabel.Location = New System.Drawing.Point(867, 172)
        F_nameLabel.Name = "F_nameLabel"
        F_nameLabel.Size = New System.Drawing.Size(44, 13)
        F_nameLabel.TabIndex = 586
        F_nameLabel.Text = "f name:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 42)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(731, 372)
        Me.DataGridView1.TabIndex = 3
        Me.DataGridView1.TabStop = False
        '
        'CustomerlistBindingSource
        '
        Me.CustomerlistBindingSource.DataMember = "customer_list"
        Me.CustomerlistBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(4, 423)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(171, 34)
        Me.Button2.TabIndex = 484
        Me.Button2.Text = "نمایش تمامی مشتری ها F2"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'St_accountTextBox
        '
        Me.St_accountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "st_account", True))
        Me.St_accountTextBox.Enabled = False
        Me.St_accountTextBox.Location = New System.Drawing.Point(761, 145)
        Me.St_accountTextBox.Name = "St_accountTextBox"
        Me.St_accountTextBox.ReadOnly = True
        Me.St_accountTextBox.Size = New System.Drawing.Size(100, 21)
        Me.St_accountTextBox.TabIndex = 488
        Me.St_accountTextBox.TabStop = False
        '
        'NumTextBox
        '
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "num", True))
        Me.NumTextBox.Enabled = False
        Me.NumTextBox.Location = New System.Drawing.Point(761, 118)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(100, 21)
        Me.NumTextBox.TabIndex = 489
        Me.NumTextBox.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.auto_searchCheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(742, 43)
        Me.Panel2.TabIndex = 499
        '
        'auto_searchCheckBox2
        '
        Me.auto_searchCheckBox2.AutoSize = True
        Me.auto_searchCheckBox2.Checked = True
        Me.auto_searchCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.auto_searchCheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.auto_searchCheckBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.auto_searchCheckBox2.Location = New System.Drawing.Point(9, 13)
        Me.auto_searchCheckBox2.Name = "auto_searchCheckBox2"
        Me.auto_searchCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.auto_searchCheckBox2.Size = New System.Drawing.Size(111, 18)
        Me.auto_searchCheckBox2.TabIndex = 50
        Me.auto_searchCheckBox2.Text = "جستجوی خودکار"
        Me.auto_searchCheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(135, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox1.TabIndex = 31
        Me.CheckBox1.Text = "جستجو بین کلمات"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(629, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "جستجو بر اساس :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(360, 11)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(101, 21)
        Me.TextBox1.TabIndex = 25
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(263, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(90, 29)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Enter جستجو"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(478, 11)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox1.Size = New System.Drawing.Size(149, 21)
        Me.ComboBox1.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(461, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(19, 16)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "="
        '
        'ComboBox2
        '
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(761, 68)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox2.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox2.TabIndex = 500
        '
        'msg_Panel3
        '
        Me.msg_Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.msg_Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msg_Panel3.Controls.Add(Me.Label4)
        Me.msg_Panel3.Controls.Add(Me.Label2)
        Me.msg_Panel3.Location = New System.Drawing.Point(289, 178)
        Me.msg_Panel3.Name = "msg_Panel3"
        Me.msg_Panel3.Size = New System.Drawing.Size(147, 70)
        Me.msg_Panel3.TabIndex = 502
        Me.msg_Panel3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(16, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "لطفا کمی صبر کنید ..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "در حال آماده سازی"
        '
        'mojoodi_Label5
        '
        Me.mojoodi_Label5.AutoSize = True
        Me.mojoodi_Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "balance", True))
        Me.mojoodi_Label5.Location = New System.Drawing.Point(819, 95)
        Me.mojoodi_Label5.Name = "mojoodi_Label5"
        Me.mojoodi_Label5.Size = New System.Drawing.Size(45, 13)
        Me.mojoodi_Label5.TabIndex = 503
        Me.mojoodi_Label5.Text = "موجودی"
        '
        'Customer_listTableAdapter
        '
        Me.Customer_listTableAdapter.ClearBeforeFill = True
        '
        'Group_nameTextBox
        '
        Me.Group_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "group_name", True))
        Me.Group_nameTextBox.Location = New System.Drawing.Point(761, 383)
        Me.Group_nameTextBox.Name = "Group_nameTextBox"
        Me.Group_nameTextBox.ReadOnly = True
        Me.Group_nameTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Group_nameTextBox.TabIndex = 603
        Me.Group_nameTextBox.TabStop = False
        Me.Group_nameTextBox.Text = "group"
        '
        'P_codeTextBox
        '
        Me.P_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "p_code", True))
        Me.P_codeTextBox.Location = New System.Drawing.Point(761, 246)
        Me.P_codeTextBox.Name = "P_codeTextBox"
        Me.P_codeTextBox.ReadOnly = True
        Me.P_codeTextBox.Size = New System.Drawing.Size(100, 21)
        Me.P_codeTextBox.TabIndex = 602
        Me.P_codeTextBox.TabStop = False
        Me.P_codeTextBox.Text = "p"
        '
        'MobileTextBox
        '
        Me.MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "mobile", True))
        Me.MobileTextBox.Location = New System.Drawing.Point(761, 331)
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.ReadOnly = True
        Me.MobileTextBox.Size = New System.Drawing.Size(100, 21)
        Me.MobileTextBox.TabIndex = 600
        Me.MobileTextBox.TabStop = False
        Me.MobileTextBox.Text = "mobile"
        '
        'AddTextBox
        '
        Me.AddTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "add", True))
        Me.AddTextBox.Location = New System.Drawing.Point(761, 356)
        Me.AddTextBox.Name = "AddTextBox"
        Me.AddTextBox.ReadOnly = True
        Me.AddTextBox.Size = New System.Drawing.Size(100, 21)
        Me.AddTextBox.TabIndex = 598
        Me.AddTextBox.TabStop = False
        Me.AddTextBox.Text = "add"
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "tel", True))
        Me.TelTextBox.Location = New System.Drawing.Point(761, 303)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.ReadOnly = True
        Me.TelTextBox.Size = New System.Drawing.Size(100, 21)
        Me.TelTextBox.TabIndex = 596
        Me.TelTextBox.TabStop = False
        Me.TelTextBox.Text = "tel"
        '
        'Melli_codeTextBox
        '
        Me.Melli_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "melli_code", True))
        Me.Melli_codeTextBox.Location = New System.Drawing.Point(761, 273)
        Me.Melli_codeTextBox.Name = "Melli_codeTextBox"
        Me.Melli_codeTextBox.ReadOnly = True
        Me.Melli_codeTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Melli_codeTextBox.TabIndex = 593
        Me.Melli_codeTextBox.TabStop = False
        Me.Melli_codeTextBox.Text = "melli"
        '
        'Fa_nameTextBox
        '
        Me.Fa_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "fa_name", True))
        Me.Fa_nameTextBox.Location = New System.Drawing.Point(761, 219)
        Me.Fa_nameTextBox.Name = "Fa_nameTextBox"
        Me.Fa_nameTextBox.ReadOnly = True
        Me.Fa_nameTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Fa_nameTextBox.TabIndex = 592
        Me.Fa_nameTextBox.TabStop = False
        Me.Fa_nameTextBox.Text = "fa"
        '
        'L_nameTextBox
        '
        Me.L_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "l_name", True))
        Me.L_nameTextBox.Location = New System.Drawing.Point(761, 193)
        Me.L_nameTextBox.Name = "L_nameTextBox"
        Me.L_nameTextBox.ReadOnly = True
        Me.L_nameTextBox.Size = New System.Drawing.Size(100, 21)
        Me.L_nameTextBox.TabIndex = 590
        Me.L_nameTextBox.TabStop = False
        Me.L_nameTextBox.Text = "l"
        '
        'F_nameTextBox
        '
        Me.F_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "f_name", True))
        Me.F_nameTextBox.Location = New System.Drawing.Point(761, 169)
        Me.F_nameTextBox.Name = "F_nameTextBox"
        Me.F_nameTextBox.ReadOnly = True
        Me.F_nameTextBox.Size = New System.Drawing.Size(100, 21)
        Me.F_nameTextBox.TabIndex = 588
        Me.F_nameTextBox.TabStop = False
        Me.F_nameTextBox.Text = "f"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(619, 423)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 34)
        Me.Button1.TabIndex = 604
        Me.Button1.Text = "تایید F3"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'customer_select_zamen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(742, 464)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Group_nameLabel)
        Me.Controls.Add(Me.Group_nameTextBox)
        Me.Controls.Add(P_codeLabel)
        Me.Controls.Add(Me.P_codeTextBox)
        Me.Controls.Add(MobileLabel)
        Me.Controls.Add(Me.MobileTextBox)
        Me.Controls.Add(AddLabel)
        Me.Controls.Add(Me.AddTextBox)
        Me.Controls.Add(TelLabel)
        Me.Controls.Add(Me.TelTextBox)
        Me.Controls.Add(Melli_codeLabel)
        Me.Controls.Add(Me.Melli_codeTextBox)
        Me.Controls.Add(Fa_nameLabel)
        Me.Controls.Add(Me.Fa_nameTextBox)
        Me.Controls.Add(L_nameLabel)
        Me.Controls.Add(Me.L_nameTextBox)
        Me.Controls.Add(F_nameLabel)
        Me.Controls.Add(Me.F_nameTextBox)
        Me.Controls.Add(Me.mojoodi_Label5)
        Me.Controls.Add(Me.msg_Panel3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(St_accountLabel)
        Me.Controls.Add(Me.St_accountTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "customer_select_zamen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست مشتری ها جهت ضمانت"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerlistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.msg_Panel3.ResumeLayout(False)
        Me.msg_Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents St_accountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents auto_searchCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents msg_Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mojoodi_Label5 As System.Windows.Forms.Label
    Friend WithEvents CustomerlistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Customer_listTableAdapter As zaltatra.cyvoroTableAdapters.customer_listTableAdapter
    Friend WithEvents Group_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Melli_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fa_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents L_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
