<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheque_out_mine_sarresid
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
        Dim Moshtari_codeLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Out_cheque_khodemanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Moshtari_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Moshtari_codeTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.factor_code = New System.Windows.Forms.TextBox()
        Me.status_textbox = New System.Windows.Forms.TextBox()
        Me.bank_code = New System.Windows.Forms.TextBox()
        Me.Out_cheque_khodemanTableAdapter = New zaltatra.cyvoroTableAdapters.out_cheque_khodemanTableAdapter()
        Me.status_code = New System.Windows.Forms.TextBox()
        Me.d1_tb = New System.Windows.Forms.MaskedTextBox()
        Me.d2_tb = New System.Windows.Forms.MaskedTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.bed_sum_tb = New C1.Win.C1Input.C1TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Moshtari_codeLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.Out_cheque_khodemanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Moshtari_codeLabel
        '
        Moshtari_codeLabel.AutoSize = True
        Moshtari_codeLabel.Location = New System.Drawing.Point(786, 139)
        Moshtari_codeLabel.Name = "Moshtari_codeLabel"
        Moshtari_codeLabel.Size = New System.Drawing.Size(62, 13)
        Moshtari_codeLabel.TabIndex = 93
        Moshtari_codeLabel.Text = "کد مشتری:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(786, 197)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(51, 13)
        Label2.TabIndex = 483
        Label2.Text = "کد فاکتور:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(786, 225)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(45, 13)
        Label11.TabIndex = 534
        Label11.Text = "کد بانک:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Location = New System.Drawing.Point(785, 283)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(66, 13)
        Label1.TabIndex = 549
        Label1.Text = "وضعیت چک:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(786, 252)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(94, 13)
        Label8.TabIndex = 624
        Label8.Text = "کدنوع پرداخت چک:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.Transparent
        DateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DateLabel.Location = New System.Drawing.Point(395, 10)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(92, 14)
        DateLabel.TabIndex = 627
        DateLabel.Text = "تاریخ سررسید از:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label3.Location = New System.Drawing.Point(165, 9)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(92, 14)
        Label3.TabIndex = 629
        Label3.Text = "تاریخ سررسید تا:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(140, 11)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(66, 13)
        Label4.TabIndex = 706
        Label4.Text = "جمع چک ها:"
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
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(786, 164)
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
        Me.Moshtari_nameTextBox.Location = New System.Drawing.Point(719, 166)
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
        Me.Moshtari_codeTextBox.Location = New System.Drawing.Point(719, 136)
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
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 41)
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
        Me.DataGridView1.Size = New System.Drawing.Size(699, 374)
        Me.DataGridView1.TabIndex = 481
        Me.DataGridView1.TabStop = False
        '
        'factor_code
        '
        Me.factor_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.factor_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "factor_code", True))
        Me.factor_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.factor_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.factor_code.Location = New System.Drawing.Point(719, 194)
        Me.factor_code.Name = "factor_code"
        Me.factor_code.ReadOnly = True
        Me.factor_code.Size = New System.Drawing.Size(61, 22)
        Me.factor_code.TabIndex = 482
        Me.factor_code.TabStop = False
        '
        'status_textbox
        '
        Me.status_textbox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.status_textbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "status", True))
        Me.status_textbox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status_textbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.status_textbox.Location = New System.Drawing.Point(719, 279)
        Me.status_textbox.Name = "status_textbox"
        Me.status_textbox.ReadOnly = True
        Me.status_textbox.Size = New System.Drawing.Size(61, 23)
        Me.status_textbox.TabIndex = 550
        Me.status_textbox.TabStop = False
        '
        'bank_code
        '
        Me.bank_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "bank_code", True))
        Me.bank_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_code.Location = New System.Drawing.Point(719, 222)
        Me.bank_code.Name = "bank_code"
        Me.bank_code.ReadOnly = True
        Me.bank_code.Size = New System.Drawing.Size(61, 22)
        Me.bank_code.TabIndex = 533
        Me.bank_code.TabStop = False
        '
        'Out_cheque_khodemanTableAdapter
        '
        Me.Out_cheque_khodemanTableAdapter.ClearBeforeFill = True
        '
        'status_code
        '
        Me.status_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.status_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Out_cheque_khodemanBindingSource, "status_code", True))
        Me.status_code.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.status_code.Location = New System.Drawing.Point(719, 249)
        Me.status_code.Name = "status_code"
        Me.status_code.ReadOnly = True
        Me.status_code.Size = New System.Drawing.Size(61, 23)
        Me.status_code.TabIndex = 625
        '
        'd1_tb
        '
        Me.d1_tb.BackColor = System.Drawing.Color.White
        Me.d1_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.d1_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d1_tb.Location = New System.Drawing.Point(303, 6)
        Me.d1_tb.Mask = "0000/99/99"
        Me.d1_tb.Name = "d1_tb"
        Me.d1_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.d1_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.d1_tb.Size = New System.Drawing.Size(90, 22)
        Me.d1_tb.TabIndex = 626
        Me.d1_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.d1_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'd2_tb
        '
        Me.d2_tb.BackColor = System.Drawing.Color.White
        Me.d2_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.d2_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d2_tb.Location = New System.Drawing.Point(66, 5)
        Me.d2_tb.Mask = "0000/99/99"
        Me.d2_tb.Name = "d2_tb"
        Me.d2_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.d2_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.d2_tb.Size = New System.Drawing.Size(98, 22)
        Me.d2_tb.TabIndex = 628
        Me.d2_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.d2_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(256, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 23)
        Me.Button2.TabIndex = 630
        Me.Button2.Text = "امروز"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(19, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 23)
        Me.Button3.TabIndex = 631
        Me.Button3.Text = "امروز"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(58, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 31)
        Me.Button4.TabIndex = 632
        Me.Button4.Text = "نمایش چک ها"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(146, 11)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(88, 17)
        Me.CheckBox1.TabIndex = 633
        Me.CheckBox1.Text = "از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(236, 420)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 30)
        Me.Button5.TabIndex = 634
        Me.Button5.Text = "چاپ لیست بالا"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.d1_tb)
        Me.Panel1.Controls.Add(Me.d2_tb)
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Location = New System.Drawing.Point(217, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 38)
        Me.Panel1.TabIndex = 635
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(510, 420)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(193, 30)
        Me.Button7.TabIndex = 638
        Me.Button7.Text = "جستجوی چک بر اساس سایر آیتم ها"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(348, 420)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(154, 30)
        Me.Button6.TabIndex = 639
        Me.Button6.Text = "نمایش اطلاعات همه چک ها"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Me.bed_sum_tb)
        Me.Panel2.Location = New System.Drawing.Point(9, 413)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(213, 38)
        Me.Panel2.TabIndex = 705
        '
        'bed_sum_tb
        '
        Me.bed_sum_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bed_sum_tb.DataType = GetType(Double)
        Me.bed_sum_tb.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bed_sum_tb.DisableOnNoData = False
        Me.bed_sum_tb.DisplayFormat.CustomFormat = "c0"
        Me.bed_sum_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bed_sum_tb.EditFormat.CustomFormat = "c0"
        Me.bed_sum_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bed_sum_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bed_sum_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bed_sum_tb.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.bed_sum_tb.Location = New System.Drawing.Point(4, 8)
        Me.bed_sum_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.bed_sum_tb.Name = "bed_sum_tb"
        Me.bed_sum_tb.NullText = "0"
        Me.bed_sum_tb.ReadOnly = True
        Me.bed_sum_tb.Size = New System.Drawing.Size(132, 21)
        Me.bed_sum_tb.TabIndex = 705
        Me.bed_sum_tb.Tag = Nothing
        '
        'Button8
        '
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(2, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 32)
        Me.Button8.TabIndex = 836
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'cheque_out_mine_sarresid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(709, 456)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.status_code)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.bank_code)
        Me.Controls.Add(Me.status_textbox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.factor_code)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Moshtari_codeLabel)
        Me.Controls.Add(Me.Moshtari_codeTextBox)
        Me.Controls.Add(Me.Moshtari_nameTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cheque_out_mine_sarresid"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست چک ها ی پرداختی به مشتری بر اساس سررسید"
        CType(Me.Out_cheque_khodemanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Moshtari_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Moshtari_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents factor_code As System.Windows.Forms.TextBox
    Friend WithEvents Out_cheque_khodemanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Out_cheque_khodemanTableAdapter As zaltatra.cyvoroTableAdapters.out_cheque_khodemanTableAdapter
    Friend WithEvents bank_code As System.Windows.Forms.TextBox
    Friend WithEvents status_textbox As System.Windows.Forms.TextBox
    Friend WithEvents status_code As System.Windows.Forms.TextBox
    Friend WithEvents d1_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents d2_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bed_sum_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
