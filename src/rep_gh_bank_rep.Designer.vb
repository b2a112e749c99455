<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rep_gh_bank_rep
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label1 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Cyvoro2 = New zaltatra.cyvoro2
        Me.Button4 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.to_date = New System.Windows.Forms.MaskedTextBox
        Me.from_date = New System.Windows.Forms.MaskedTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.account_num = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.bank_name = New System.Windows.Forms.TextBox
        Me.bank_code = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.row_countt = New System.Windows.Forms.Label
        Me.tashkhis_tb = New System.Windows.Forms.Label
        Me.mandeh_sum = New C1.Win.C1Input.C1TextBox
        Me.bes_sum = New C1.Win.C1Input.C1TextBox
        Me.bed_sum_tb = New C1.Win.C1Input.C1TextBox
        Me.bank_code_tb = New System.Windows.Forms.TextBox
        Me.Gh_bankTableAdapter = New zaltatra.cyvoro2TableAdapters.gh_bankTableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button5 = New System.Windows.Forms.Button
        Label1 = New System.Windows.Forms.Label
        DateLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.mandeh_sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bes_sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(137, 52)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(44, 14)
        Label1.TabIndex = 701
        Label1.Text = "تا تاریخ:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(137, 21)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(44, 14)
        DateLabel.TabIndex = 698
        DateLabel.Text = "از تاریخ:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(373, 37)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(37, 14)
        Label4.TabIndex = 704
        Label4.Text = "مانده:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(374, 12)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 14)
        Label2.TabIndex = 702
        Label2.Text = "جمع بدهکار:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(155, 11)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(78, 14)
        Label5.TabIndex = 706
        Label5.Text = "جمع بستانکار:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(345, 134)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(50, 14)
        Label6.TabIndex = 514
        Label6.Text = "کد بانک:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(697, 42)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(50, 14)
        Label3.TabIndex = 711
        Label3.Text = "کد بانک:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label8.Location = New System.Drawing.Point(138, 58)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(37, 14)
        Label8.TabIndex = 517
        Label8.Text = "ش ح:"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(4, 6)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.Size = New System.Drawing.Size(793, 517)
        Me.DataGridView2.TabIndex = 691
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = My.Resources.Resources.printer11
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(808, 361)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(174, 30)
        Me.Button2.TabIndex = 692
        Me.Button2.Text = "چاپ گزارشات دلخواه F8"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Location = New System.Drawing.Point(815, 253)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(169, 22)
        Me.CheckBox2.TabIndex = 704
        Me.CheckBox2.Text = "نمایش مبالغ صفر در گزارش"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.Button4.Location = New System.Drawing.Point(2, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 25)
        Me.Button4.TabIndex = 703
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(41, 76)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox1.TabIndex = 702
        Me.CheckBox1.Text = "از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'to_date
        '
        Me.to_date.BackColor = System.Drawing.Color.White
        Me.to_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.to_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.to_date.Location = New System.Drawing.Point(48, 48)
        Me.to_date.Mask = "0000/99/99"
        Me.to_date.Name = "to_date"
        Me.to_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.to_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.to_date.Size = New System.Drawing.Size(88, 22)
        Me.to_date.TabIndex = 700
        Me.to_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.to_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'from_date
        '
        Me.from_date.BackColor = System.Drawing.Color.White
        Me.from_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.from_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.from_date.Location = New System.Drawing.Point(48, 17)
        Me.from_date.Mask = "0000/99/99"
        Me.from_date.Name = "from_date"
        Me.from_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.from_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.from_date.Size = New System.Drawing.Size(88, 22)
        Me.from_date.TabIndex = 697
        Me.from_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.from_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = My.Resources.Resources.ZoomHS
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(808, 321)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(174, 30)
        Me.Button1.TabIndex = 695
        Me.Button1.Text = " شروع محاسبه F2"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Controls.Add(Me.bank_code)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Location = New System.Drawing.Point(802, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(186, 147)
        Me.Panel2.TabIndex = 706
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Label8)
        Me.Panel5.Controls.Add(Me.account_num)
        Me.Panel5.Controls.Add(Me.Button3)
        Me.Panel5.Controls.Add(Me.bank_name)
        Me.Panel5.Enabled = False
        Me.Panel5.Location = New System.Drawing.Point(-1, 52)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(184, 90)
        Me.Panel5.TabIndex = 517
        '
        'account_num
        '
        Me.account_num.BackColor = System.Drawing.Color.LightSteelBlue
        Me.account_num.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.account_num.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.account_num.Location = New System.Drawing.Point(3, 55)
        Me.account_num.Name = "account_num"
        Me.account_num.ReadOnly = True
        Me.account_num.Size = New System.Drawing.Size(134, 22)
        Me.account_num.TabIndex = 518
        Me.account_num.TabStop = False
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(105, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 22)
        Me.Button3.TabIndex = 516
        Me.Button3.Text = "نام بانک:"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'bank_name
        '
        Me.bank_name.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_name.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_name.Location = New System.Drawing.Point(3, 28)
        Me.bank_name.Name = "bank_name"
        Me.bank_name.ReadOnly = True
        Me.bank_name.Size = New System.Drawing.Size(170, 22)
        Me.bank_name.TabIndex = 515
        Me.bank_name.TabStop = False
        '
        'bank_code
        '
        Me.bank_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_code.Location = New System.Drawing.Point(295, 131)
        Me.bank_code.Name = "bank_code"
        Me.bank_code.ReadOnly = True
        Me.bank_code.Size = New System.Drawing.Size(44, 22)
        Me.bank_code.TabIndex = 513
        Me.bank_code.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(58, 31)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(117, 18)
        Me.RadioButton2.TabIndex = 338
        Me.RadioButton2.Text = "کارکرد بانک دلخواه"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(52, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(123, 18)
        Me.RadioButton1.TabIndex = 337
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "کارکرد کلیه بانک ها"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.from_date)
        Me.Panel3.Controls.Add(DateLabel)
        Me.Panel3.Controls.Add(Me.to_date)
        Me.Panel3.Controls.Add(Label1)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Location = New System.Drawing.Point(802, 142)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(186, 105)
        Me.Panel3.TabIndex = 707
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(810, 302)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(170, 1)
        Me.Panel1.TabIndex = 708
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.row_countt)
        Me.Panel4.Controls.Add(Label5)
        Me.Panel4.Controls.Add(Me.tashkhis_tb)
        Me.Panel4.Controls.Add(Label4)
        Me.Panel4.Controls.Add(Label2)
        Me.Panel4.Controls.Add(Me.mandeh_sum)
        Me.Panel4.Controls.Add(Me.bes_sum)
        Me.Panel4.Controls.Add(Me.bed_sum_tb)
        Me.Panel4.Location = New System.Drawing.Point(4, 521)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(793, 64)
        Me.Panel4.TabIndex = 709
        '
        'row_countt
        '
        Me.row_countt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.row_countt.Location = New System.Drawing.Point(617, 4)
        Me.row_countt.Name = "row_countt"
        Me.row_countt.Size = New System.Drawing.Size(171, 21)
        Me.row_countt.TabIndex = 707
        Me.row_countt.Text = "تعداد ردیف:0"
        '
        'tashkhis_tb
        '
        Me.tashkhis_tb.BackColor = System.Drawing.Color.Lavender
        Me.tashkhis_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tashkhis_tb.Location = New System.Drawing.Point(16, 34)
        Me.tashkhis_tb.Name = "tashkhis_tb"
        Me.tashkhis_tb.Size = New System.Drawing.Size(215, 21)
        Me.tashkhis_tb.TabIndex = 705
        Me.tashkhis_tb.Text = "تشخیص:"
        '
        'mandeh_sum
        '
        Me.mandeh_sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mandeh_sum.DataType = GetType(Double)
        Me.mandeh_sum.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mandeh_sum.DisableOnNoData = False
        Me.mandeh_sum.DisplayFormat.CustomFormat = "c0"
        Me.mandeh_sum.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mandeh_sum.EditFormat.CustomFormat = "c0"
        Me.mandeh_sum.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mandeh_sum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mandeh_sum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mandeh_sum.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.mandeh_sum.Location = New System.Drawing.Point(238, 34)
        Me.mandeh_sum.Margin = New System.Windows.Forms.Padding(4)
        Me.mandeh_sum.Name = "mandeh_sum"
        Me.mandeh_sum.NullText = "0"
        Me.mandeh_sum.ReadOnly = True
        Me.mandeh_sum.Size = New System.Drawing.Size(132, 21)
        Me.mandeh_sum.TabIndex = 5
        Me.mandeh_sum.Tag = Nothing
        '
        'bes_sum
        '
        Me.bes_sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bes_sum.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bes_sum.DisableOnNoData = False
        Me.bes_sum.DisplayFormat.CustomFormat = "c0"
        Me.bes_sum.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bes_sum.EditFormat.CustomFormat = "c0"
        Me.bes_sum.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bes_sum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bes_sum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bes_sum.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.bes_sum.Location = New System.Drawing.Point(16, 9)
        Me.bes_sum.Margin = New System.Windows.Forms.Padding(4)
        Me.bes_sum.Name = "bes_sum"
        Me.bes_sum.NullText = "0"
        Me.bes_sum.ReadOnly = True
        Me.bes_sum.Size = New System.Drawing.Size(132, 21)
        Me.bes_sum.TabIndex = 4
        Me.bes_sum.Tag = Nothing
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
        Me.bed_sum_tb.Location = New System.Drawing.Point(238, 9)
        Me.bed_sum_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.bed_sum_tb.Name = "bed_sum_tb"
        Me.bed_sum_tb.NullText = "0"
        Me.bed_sum_tb.ReadOnly = True
        Me.bed_sum_tb.Size = New System.Drawing.Size(132, 21)
        Me.bed_sum_tb.TabIndex = 3
        Me.bed_sum_tb.Tag = Nothing
        '
        'bank_code_tb
        '
        Me.bank_code_tb.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_code_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_code_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_code_tb.Location = New System.Drawing.Point(647, 39)
        Me.bank_code_tb.Name = "bank_code_tb"
        Me.bank_code_tb.ReadOnly = True
        Me.bank_code_tb.Size = New System.Drawing.Size(44, 22)
        Me.bank_code_tb.TabIndex = 710
        Me.bank_code_tb.TabStop = False
        '
        'Gh_bankTableAdapter
        '
        Me.Gh_bankTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "gh_bank"
        Me.BindingSource1.DataSource = Me.Cyvoro2
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(913, 549)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 31)
        Me.Button5.TabIndex = 712
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'rep_gh_bank_rep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(991, 585)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.bank_code_tb)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rep_gh_bank_rep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش کارکرد بانک ها"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.mandeh_sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bes_sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents to_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents from_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents tashkhis_tb As System.Windows.Forms.Label
    Friend WithEvents mandeh_sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents bes_sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents bed_sum_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents row_countt As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents bank_name As System.Windows.Forms.TextBox
    Friend WithEvents bank_code As System.Windows.Forms.TextBox
    Friend WithEvents bank_code_tb As System.Windows.Forms.TextBox
    Friend WithEvents Gh_bankTableAdapter As zaltatra.cyvoro2TableAdapters.gh_bankTableAdapter
    Friend WithEvents account_num As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
