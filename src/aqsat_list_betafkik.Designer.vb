<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aqsat_list_betafkik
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NumLabel1 = New System.Windows.Forms.Label()
        Me.VamtotalrepBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Girandeh_account_numLabel1 = New System.Windows.Forms.Label()
        Me.NameLabel1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Vam_mablaqLabel = New System.Windows.Forms.Label()
        Me.Karmozd_amountLabel = New System.Windows.Forms.Label()
        Me.First_qest_mablaqLabel = New System.Windows.Forms.Label()
        Me.Aqsat_tedadLabel = New System.Windows.Forms.Label()
        Me.Aqsat_mablaqLabel = New System.Windows.Forms.Label()
        Me.Karmozd_take_type_codeLabel = New System.Windows.Forms.Label()
        Me.Sarresid_inteval_daysLabel = New System.Windows.Forms.Label()
        Me.First_saresidLabel = New System.Windows.Forms.Label()
        Me.VamtotalrepTableAdapter = New zaltatra.cyvoroTableAdapters.vamtotalrepTableAdapter()
        Me.Aqsat_dar_countLabel1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rb_all = New System.Windows.Forms.RadioButton()
        Me.rb_pre_month = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rb_pre_week = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VamtotalrepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(207, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 42)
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
        Me.DataGridView1.Size = New System.Drawing.Size(785, 410)
        Me.DataGridView1.TabIndex = 484
        Me.DataGridView1.TabStop = False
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
        Me.Button2.Location = New System.Drawing.Point(4, 492)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 35)
        Me.Button2.TabIndex = 485
        Me.Button2.Text = "نمایش کلیه وام ها F12"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NumLabel1
        '
        Me.NumLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "num", True))
        Me.NumLabel1.Location = New System.Drawing.Point(800, 61)
        Me.NumLabel1.Name = "NumLabel1"
        Me.NumLabel1.Size = New System.Drawing.Size(97, 23)
        Me.NumLabel1.TabIndex = 486
        Me.NumLabel1.Text = "num"
        '
        'VamtotalrepBindingSource
        '
        Me.VamtotalrepBindingSource.DataMember = "vamtotalrep"
        Me.VamtotalrepBindingSource.DataSource = Me.Cyvoro
        '
        'Girandeh_account_numLabel1
        '
        Me.Girandeh_account_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "customer_account_num", True))
        Me.Girandeh_account_numLabel1.Location = New System.Drawing.Point(800, 86)
        Me.Girandeh_account_numLabel1.Name = "Girandeh_account_numLabel1"
        Me.Girandeh_account_numLabel1.Size = New System.Drawing.Size(97, 23)
        Me.Girandeh_account_numLabel1.TabIndex = 487
        Me.Girandeh_account_numLabel1.Text = "Girandeh acc num"
        '
        'NameLabel1
        '
        Me.NameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "customer_name", True))
        Me.NameLabel1.Location = New System.Drawing.Point(800, 121)
        Me.NameLabel1.Name = "NameLabel1"
        Me.NameLabel1.Size = New System.Drawing.Size(97, 23)
        Me.NameLabel1.TabIndex = 488
        Me.NameLabel1.Text = "name"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 43)
        Me.Panel1.TabIndex = 489
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(602, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 499
        Me.Label4.Text = "شماره وام:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(187, 9)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(108, 21)
        Me.TextBox3.TabIndex = 501
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(297, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 500
        Me.Label3.Text = "نام خانوادگی:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(372, 9)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(72, 21)
        Me.TextBox2.TabIndex = 499
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(446, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 498
        Me.Label2.Text = "شماره حساب:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(528, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(73, 21)
        Me.TextBox1.TabIndex = 497
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(662, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 495
        Me.Label1.Text = "جستجو  بر اساس:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(11, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox1.TabIndex = 494
        Me.CheckBox1.Text = "جستجو بین کلمات"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Vam_mablaqLabel
        '
        Me.Vam_mablaqLabel.AutoSize = True
        Me.Vam_mablaqLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "vam_mablaq", True))
        Me.Vam_mablaqLabel.Location = New System.Drawing.Point(800, 157)
        Me.Vam_mablaqLabel.Name = "Vam_mablaqLabel"
        Me.Vam_mablaqLabel.Size = New System.Drawing.Size(68, 13)
        Me.Vam_mablaqLabel.TabIndex = 489
        Me.Vam_mablaqLabel.Text = "vam mablaq:"
        '
        'Karmozd_amountLabel
        '
        Me.Karmozd_amountLabel.AutoSize = True
        Me.Karmozd_amountLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "karmozd_amount", True))
        Me.Karmozd_amountLabel.Location = New System.Drawing.Point(800, 201)
        Me.Karmozd_amountLabel.Name = "Karmozd_amountLabel"
        Me.Karmozd_amountLabel.Size = New System.Drawing.Size(90, 13)
        Me.Karmozd_amountLabel.TabIndex = 489
        Me.Karmozd_amountLabel.Text = "karmozd amount:"
        '
        'First_qest_mablaqLabel
        '
        Me.First_qest_mablaqLabel.AutoSize = True
        Me.First_qest_mablaqLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "first_qest_mablaq", True))
        Me.First_qest_mablaqLabel.Location = New System.Drawing.Point(800, 298)
        Me.First_qest_mablaqLabel.Name = "First_qest_mablaqLabel"
        Me.First_qest_mablaqLabel.Size = New System.Drawing.Size(91, 13)
        Me.First_qest_mablaqLabel.TabIndex = 489
        Me.First_qest_mablaqLabel.Text = "first qest mablaq:"
        '
        'Aqsat_tedadLabel
        '
        Me.Aqsat_tedadLabel.AutoSize = True
        Me.Aqsat_tedadLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "aqsat_tedad", True))
        Me.Aqsat_tedadLabel.Location = New System.Drawing.Point(800, 228)
        Me.Aqsat_tedadLabel.Name = "Aqsat_tedadLabel"
        Me.Aqsat_tedadLabel.Size = New System.Drawing.Size(69, 13)
        Me.Aqsat_tedadLabel.TabIndex = 490
        Me.Aqsat_tedadLabel.Text = "aqsat tedad:"
        '
        'Aqsat_mablaqLabel
        '
        Me.Aqsat_mablaqLabel.AutoSize = True
        Me.Aqsat_mablaqLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "aqsat_mablaq", True))
        Me.Aqsat_mablaqLabel.Location = New System.Drawing.Point(800, 328)
        Me.Aqsat_mablaqLabel.Name = "Aqsat_mablaqLabel"
        Me.Aqsat_mablaqLabel.Size = New System.Drawing.Size(75, 13)
        Me.Aqsat_mablaqLabel.TabIndex = 491
        Me.Aqsat_mablaqLabel.Text = "aqsat mablaq:"
        '
        'Karmozd_take_type_codeLabel
        '
        Me.Karmozd_take_type_codeLabel.AutoSize = True
        Me.Karmozd_take_type_codeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "karmozd_take_type_code", True))
        Me.Karmozd_take_type_codeLabel.Location = New System.Drawing.Point(800, 358)
        Me.Karmozd_take_type_codeLabel.Name = "Karmozd_take_type_codeLabel"
        Me.Karmozd_take_type_codeLabel.Size = New System.Drawing.Size(126, 13)
        Me.Karmozd_take_type_codeLabel.TabIndex = 492
        Me.Karmozd_take_type_codeLabel.Text = "karmozd take type code:"
        '
        'Sarresid_inteval_daysLabel
        '
        Me.Sarresid_inteval_daysLabel.AutoSize = True
        Me.Sarresid_inteval_daysLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "sarresid_inteval_days", True))
        Me.Sarresid_inteval_daysLabel.Location = New System.Drawing.Point(800, 393)
        Me.Sarresid_inteval_daysLabel.Name = "Sarresid_inteval_daysLabel"
        Me.Sarresid_inteval_daysLabel.Size = New System.Drawing.Size(110, 13)
        Me.Sarresid_inteval_daysLabel.TabIndex = 493
        Me.Sarresid_inteval_daysLabel.Text = "sarresid inteval days:"
        '
        'First_saresidLabel
        '
        Me.First_saresidLabel.AutoSize = True
        Me.First_saresidLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "first_saresid", True))
        Me.First_saresidLabel.Location = New System.Drawing.Point(800, 266)
        Me.First_saresidLabel.Name = "First_saresidLabel"
        Me.First_saresidLabel.Size = New System.Drawing.Size(67, 13)
        Me.First_saresidLabel.TabIndex = 493
        Me.First_saresidLabel.Text = "first saresid:"
        '
        'VamtotalrepTableAdapter
        '
        Me.VamtotalrepTableAdapter.ClearBeforeFill = True
        '
        'Aqsat_dar_countLabel1
        '
        Me.Aqsat_dar_countLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "aqsat_dar_count", True))
        Me.Aqsat_dar_countLabel1.Location = New System.Drawing.Point(801, 423)
        Me.Aqsat_dar_countLabel1.Name = "Aqsat_dar_countLabel1"
        Me.Aqsat_dar_countLabel1.Size = New System.Drawing.Size(90, 23)
        Me.Aqsat_dar_countLabel1.TabIndex = 494
        Me.Aqsat_dar_countLabel1.Text = "تعداد اقساط دریافتی:"
        Me.Aqsat_dar_countLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = My.Resources.Resources.printer11
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(138, 492)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 35)
        Me.Button3.TabIndex = 703
        Me.Button3.Text = "چاپ لیست  وام ها F8"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.rb_all)
        Me.Panel5.Controls.Add(Me.rb_pre_month)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.rb_pre_week)
        Me.Panel5.Location = New System.Drawing.Point(4, 452)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(785, 28)
        Me.Panel5.TabIndex = 702
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(6, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 22)
        Me.Label7.TabIndex = 699
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(52, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 698
        Me.Label6.Text = "تعداد:"
        '
        'rb_all
        '
        Me.rb_all.AutoSize = True
        Me.rb_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_all.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rb_all.Location = New System.Drawing.Point(575, 4)
        Me.rb_all.Name = "rb_all"
        Me.rb_all.Size = New System.Drawing.Size(79, 17)
        Me.rb_all.TabIndex = 697
        Me.rb_all.Text = "تسویه شده"
        Me.rb_all.UseVisualStyleBackColor = True
        '
        'rb_pre_month
        '
        Me.rb_pre_month.AutoSize = True
        Me.rb_pre_month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_pre_month.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rb_pre_month.Location = New System.Drawing.Point(483, 4)
        Me.rb_pre_month.Name = "rb_pre_month"
        Me.rb_pre_month.Size = New System.Drawing.Size(83, 17)
        Me.rb_pre_month.TabIndex = 696
        Me.rb_pre_month.Text = "تسویه نشده"
        Me.rb_pre_month.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(677, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 616
        Me.Label5.Text = "وضعیت تسویه وام:"
        '
        'rb_pre_week
        '
        Me.rb_pre_week.AutoSize = True
        Me.rb_pre_week.Checked = True
        Me.rb_pre_week.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_pre_week.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rb_pre_week.Location = New System.Drawing.Point(389, 4)
        Me.rb_pre_week.Name = "rb_pre_week"
        Me.rb_pre_week.Size = New System.Drawing.Size(78, 17)
        Me.rb_pre_week.TabIndex = 695
        Me.rb_pre_week.TabStop = True
        Me.rb_pre_week.Text = "همه وام ها"
        Me.rb_pre_week.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(603, 492)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(186, 35)
        Me.Button4.TabIndex = 704
        Me.Button4.Text = "لیست اقساط دریافتی  F3"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'aqsat_list_betafkik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(796, 535)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Aqsat_dar_countLabel1)
        Me.Controls.Add(Me.First_saresidLabel)
        Me.Controls.Add(Me.Sarresid_inteval_daysLabel)
        Me.Controls.Add(Me.Karmozd_take_type_codeLabel)
        Me.Controls.Add(Me.Aqsat_mablaqLabel)
        Me.Controls.Add(Me.Aqsat_tedadLabel)
        Me.Controls.Add(Me.First_qest_mablaqLabel)
        Me.Controls.Add(Me.Karmozd_amountLabel)
        Me.Controls.Add(Me.Vam_mablaqLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.NameLabel1)
        Me.Controls.Add(Me.Girandeh_account_numLabel1)
        Me.Controls.Add(Me.NumLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "aqsat_list_betafkik"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست اقساط دریافتی به تفکیک مشتریان"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VamtotalrepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GirandehaccountnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MablaqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NumLabel1 As System.Windows.Forms.Label
    Friend WithEvents Girandeh_account_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents NameLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Vam_mablaqLabel As System.Windows.Forms.Label
    Friend WithEvents Karmozd_amountLabel As System.Windows.Forms.Label
    Friend WithEvents First_qest_mablaqLabel As System.Windows.Forms.Label
    Friend WithEvents Aqsat_tedadLabel As System.Windows.Forms.Label
    Friend WithEvents Aqsat_mablaqLabel As System.Windows.Forms.Label
    Friend WithEvents Karmozd_take_type_codeLabel As System.Windows.Forms.Label
    Friend WithEvents Sarresid_inteval_daysLabel As System.Windows.Forms.Label
    Friend WithEvents First_saresidLabel As System.Windows.Forms.Label
    Friend WithEvents VamtotalrepBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VamtotalrepTableAdapter As zaltatra.cyvoroTableAdapters.vamtotalrepTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Aqsat_dar_countLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rb_all As System.Windows.Forms.RadioButton
    Friend WithEvents rb_pre_month As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rb_pre_week As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
