<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class chart_rep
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
        Dim Label25 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(chart_rep))
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend()
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Dim Title2 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Me.چاپToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.book_num_book_info = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.vam_chart_type_cb = New System.Windows.Forms.ComboBox()
        Me.vam_chart_typelabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.to_month1 = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.from_month1 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.year_Numeric = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.to_month = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.from_month = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.year_Num2 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lButton17 = New System.Windows.Forms.Button()
        Me.rButton16 = New System.Windows.Forms.Button()
        Me.bButton15 = New System.Windows.Forms.Button()
        Me.tButton12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Chart1 = New Dundas.Charting.WinControl.Chart()
        Me.msg_panel = New System.Windows.Forms.Panel()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.msg_Label = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.SandoqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SandoqTableAdapter = New zaltatra.cyvoroTableAdapters.sandoqTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Label25 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.to_month1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.from_month1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.year_Numeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.to_month, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.from_month, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.year_Num2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msg_panel.SuspendLayout()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SandoqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Location = New System.Drawing.Point(224, 23)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(64, 14)
        Label25.TabIndex = 327
        Label25.Text = "نام صندوق:"
        '
        'چاپToolStripMenuItem
        '
        Me.چاپToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.چاپToolStripMenuItem.Name = "چاپToolStripMenuItem"
        Me.چاپToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.چاپToolStripMenuItem.Text = "چاپ لیست کتاب های ثبت شده"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button5.Image = My.Resources.Resources.button_attachment_red
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(502, 570)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(101, 32)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = "تنظیمات چاپ"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Image = My.Resources.Resources.printer1
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(608, 570)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(99, 32)
        Me.Button14.TabIndex = 54
        Me.Button14.Text = "چاپ نمودار"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.UseVisualStyleBackColor = True
        '
        'book_num_book_info
        '
        Me.book_num_book_info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.book_num_book_info.Location = New System.Drawing.Point(1032, 163)
        Me.book_num_book_info.Name = "book_num_book_info"
        Me.book_num_book_info.Size = New System.Drawing.Size(66, 23)
        Me.book_num_book_info.TabIndex = 57
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1098, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(52, 14)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "کد کتاب:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(1, -2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(818, 89)
        Me.TabControl1.TabIndex = 63
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Lavender
        Me.TabPage2.Controls.Add(Me.vam_chart_type_cb)
        Me.TabPage2.Controls.Add(Me.vam_chart_typelabel)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.to_month1)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.from_month1)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.year_Numeric)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Button26)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(810, 62)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "نمودار مقایسه ای ماهیانه وام های داده شده"
        '
        'vam_chart_type_cb
        '
        Me.vam_chart_type_cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.vam_chart_type_cb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vam_chart_type_cb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.vam_chart_type_cb.FormattingEnabled = True
        Me.vam_chart_type_cb.Items.AddRange(New Object() {"نمودارماهیانه وام های داده شده بر اساس مبلغ", "نمودار ماهیانه وام های داده شده بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه وام های تسویه شده بر اساس مبلغ", "نمودار ماهیانه وام های تسویه شده بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه وام های تسویه نشده بر اساس مبلغ", "نمودار ماهیانه وام های تسویه نشده بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه تقاضا های وام  بر اساس مبلغ", "نمودار ماهیانه تقاضا های وام  بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه تقاضا های وام  در انتظار بر اساس مبلغ", "نمودار ماهیانه تقاضا های وام   در انتظار بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه تقاضا های وام   پرداخت شده بر اساس مبلغ", "نمودار ماهیانه تقاضا های وام  پرداخت شده بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه اقساط دریافتی", "نمودار ماهیانه تعداد اقساط دریافتی", "----------------------------------------------", "نمودار ماهیانه  واریز نقدی مشتریان بر اساس مبلغ", "نمودار ماهیانه واریز نقدی مشتریان بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه  برداشت نقدی مشتریان بر اساس مبلغ", "نمودار ماهیانه برداشت نقدی مشتریان بر اساس تعداد", "----------------------------------------------", "نمودار ماهیانه  هزینه پرداخت شده بر اساس مبلغ", "----------------------------------------------", "نمودار ماهیانه  درآمد های ثبت بر اساس مبلغ", "----------------------------------------------", "نمودار ماهیانه  مبلغ دریافتی دیرکرد اقساط بر اساس مبلغ", "نمودار ماهیانه  دیرکرد دریافتی  اقساط بر اساس تعداد روز", "----------------------------------------------", "نمودار ماهیانه  مبلغ کارمزد دریافتی وام ها بر اساس مبلغ", "----------------------------------------------", "نمودار ماهیانه  سود وزیان بر اساس مبلغ", "----------------------------------------------", "نمودار ماهیانه  موجودی صندوق(موسسه) بر اساس مبلغ"})
        Me.vam_chart_type_cb.Location = New System.Drawing.Point(137, 22)
        Me.vam_chart_type_cb.Name = "vam_chart_type_cb"
        Me.vam_chart_type_cb.Size = New System.Drawing.Size(331, 22)
        Me.vam_chart_type_cb.TabIndex = 829
        '
        'vam_chart_typelabel
        '
        Me.vam_chart_typelabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vam_chart_typelabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vam_chart_typelabel.ForeColor = System.Drawing.Color.Maroon
        Me.vam_chart_typelabel.Location = New System.Drawing.Point(137, 22)
        Me.vam_chart_typelabel.Name = "vam_chart_typelabel"
        Me.vam_chart_typelabel.Size = New System.Drawing.Size(331, 21)
        Me.vam_chart_typelabel.TabIndex = 832
        Me.vam_chart_typelabel.Text = "-"
        Me.vam_chart_typelabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(469, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 14)
        Me.Label1.TabIndex = 831
        Me.Label1.Text = "نوع نمودار:"
        '
        'to_month1
        '
        Me.to_month1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.to_month1.Location = New System.Drawing.Point(540, 22)
        Me.to_month1.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.to_month1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.to_month1.Name = "to_month1"
        Me.to_month1.Size = New System.Drawing.Size(39, 22)
        Me.to_month1.TabIndex = 827
        Me.to_month1.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(579, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 14)
        Me.Label29.TabIndex = 828
        Me.Label29.Text = "تا ماه :"
        '
        'from_month1
        '
        Me.from_month1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.from_month1.Location = New System.Drawing.Point(627, 22)
        Me.from_month1.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.from_month1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.from_month1.Name = "from_month1"
        Me.from_month1.Size = New System.Drawing.Size(37, 22)
        Me.from_month1.TabIndex = 825
        Me.from_month1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(664, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 14)
        Me.Label30.TabIndex = 826
        Me.Label30.Text = "از ماه:"
        '
        'year_Numeric
        '
        Me.year_Numeric.Cursor = System.Windows.Forms.Cursors.Hand
        Me.year_Numeric.Location = New System.Drawing.Point(707, 22)
        Me.year_Numeric.Maximum = New Decimal(New Integer() {1460, 0, 0, 0})
        Me.year_Numeric.Minimum = New Decimal(New Integer() {1360, 0, 0, 0})
        Me.year_Numeric.Name = "year_Numeric"
        Me.year_Numeric.Size = New System.Drawing.Size(52, 22)
        Me.year_Numeric.TabIndex = 822
        Me.year_Numeric.Value = New Decimal(New Integer() {1390, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(759, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 14)
        Me.Label31.TabIndex = 823
        Me.Label31.Text = " سال:"
        '
        'Button26
        '
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Location = New System.Drawing.Point(30, 19)
        Me.Button26.Name = "Button26"
        Me.Button26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button26.Size = New System.Drawing.Size(101, 30)
        Me.Button26.TabIndex = 824
        Me.Button26.TabStop = False
        Me.Button26.Text = "نمایش اطلاعات"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"مبلغ وام ها - ریال", "تعداد وام ها", "-----------------", "مبلغ وام ها - ریال", "تعداد وام ها", "-----------------", "مبلغ وام ها - ریال", "تعداد وام ها", "-----------------", "مبلغ تقاضاها - ریال", "تعداد تقاضاها", "-----------------", "مبلغ تقاضاها - ریال", "تعداد تقاضاها", "-----------------", "مبلغ تقاضاها - ریال", "تعداد تقاضاها", "-----------------", "مبلغ اقساط- ریال", "تعداد اقساط", "-----------------", "مبلغ واریز نقد- ریال", "تعداد  واریز نقد", "-----------------", "مبلغ برداشت نقد- ریال", "تعداد  برداشت نقد", "-----------------", "مبلغ هزینه- ریال", "-----------------", "مبلغ درآمد- ریال", "-----------------", "مبلغ دیرکرد- ریال", "تعداد روز دیرکرد", "-----------------", "مبلغ کارمزد- ریال", "-----------------", "مبلغ سود و زیان - ریال", "-----------------", "مبلغ موجودی - ریال"})
        Me.ComboBox1.Location = New System.Drawing.Point(66, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(35, 22)
        Me.ComboBox1.TabIndex = 830
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Lavender
        Me.TabPage5.Controls.Add(Me.to_month)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.from_month)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.RadioButton2)
        Me.TabPage5.Controls.Add(Me.RadioButton1)
        Me.TabPage5.Controls.Add(Me.year_Num2)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.Button7)
        Me.TabPage5.Controls.Add(Label25)
        Me.TabPage5.Controls.Add(Me.ComboBox3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(810, 62)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "نمودار مقایسه ای ماهیانه موجودی صندوق"
        '
        'to_month
        '
        Me.to_month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.to_month.Location = New System.Drawing.Point(564, 20)
        Me.to_month.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.to_month.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.to_month.Name = "to_month"
        Me.to_month.Size = New System.Drawing.Size(39, 22)
        Me.to_month.TabIndex = 820
        Me.to_month.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(603, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 14)
        Me.Label28.TabIndex = 821
        Me.Label28.Text = "تا ماه :"
        '
        'from_month
        '
        Me.from_month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.from_month.Location = New System.Drawing.Point(646, 20)
        Me.from_month.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.from_month.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.from_month.Name = "from_month"
        Me.from_month.Size = New System.Drawing.Size(37, 22)
        Me.from_month.TabIndex = 818
        Me.from_month.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(683, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 14)
        Me.Label26.TabIndex = 819
        Me.Label26.Text = "از ماه:"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton2.Location = New System.Drawing.Point(287, 21)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(130, 18)
        Me.RadioButton2.TabIndex = 338
        Me.RadioButton2.Text = "کارکرد صندوق دلخواه"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(136, 18)
        Me.RadioButton1.TabIndex = 337
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "کارکرد کلیه صندوق ها"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'year_Num2
        '
        Me.year_Num2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.year_Num2.Location = New System.Drawing.Point(723, 20)
        Me.year_Num2.Maximum = New Decimal(New Integer() {1460, 0, 0, 0})
        Me.year_Num2.Minimum = New Decimal(New Integer() {1360, 0, 0, 0})
        Me.year_Num2.Name = "year_Num2"
        Me.year_Num2.Size = New System.Drawing.Size(52, 22)
        Me.year_Num2.TabIndex = 815
        Me.year_Num2.Value = New Decimal(New Integer() {1390, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(775, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 14)
        Me.Label13.TabIndex = 816
        Me.Label13.Text = " سال:"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(1, 15)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button7.Size = New System.Drawing.Size(87, 30)
        Me.Button7.TabIndex = 817
        Me.Button7.TabStop = False
        Me.Button7.Text = "نمایش اطلاعات"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(90, 20)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(133, 21)
        Me.ComboBox3.TabIndex = 0
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3.Location = New System.Drawing.Point(54, 575)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(107, 18)
        Me.CheckBox3.TabIndex = 675
        Me.CheckBox3.Text = "نمودار سه بعدی"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(52, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 11)
        Me.Label24.TabIndex = 680
        Me.Label24.Text = "چرخش"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.lButton17)
        Me.Panel2.Controls.Add(Me.rButton16)
        Me.Panel2.Controls.Add(Me.bButton15)
        Me.Panel2.Controls.Add(Me.tButton12)
        Me.Panel2.Location = New System.Drawing.Point(16, 484)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(144, 90)
        Me.Panel2.TabIndex = 681
        Me.Panel2.Visible = False
        '
        'lButton17
        '
        Me.lButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lButton17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lButton17.Location = New System.Drawing.Point(2, 28)
        Me.lButton17.Name = "lButton17"
        Me.lButton17.Size = New System.Drawing.Size(44, 26)
        Me.lButton17.TabIndex = 688
        Me.lButton17.Text = "چپ"
        Me.lButton17.UseVisualStyleBackColor = True
        '
        'rButton16
        '
        Me.rButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rButton16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rButton16.Location = New System.Drawing.Point(90, 28)
        Me.rButton16.Name = "rButton16"
        Me.rButton16.Size = New System.Drawing.Size(48, 26)
        Me.rButton16.TabIndex = 687
        Me.rButton16.Text = "راست"
        Me.rButton16.UseVisualStyleBackColor = True
        '
        'bButton15
        '
        Me.bButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bButton15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bButton15.Location = New System.Drawing.Point(44, 54)
        Me.bButton15.Name = "bButton15"
        Me.bButton15.Size = New System.Drawing.Size(48, 26)
        Me.bButton15.TabIndex = 686
        Me.bButton15.Text = "پایین"
        Me.bButton15.UseVisualStyleBackColor = True
        '
        'tButton12
        '
        Me.tButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tButton12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tButton12.Location = New System.Drawing.Point(44, 2)
        Me.tButton12.Name = "tButton12"
        Me.tButton12.Size = New System.Drawing.Size(48, 26)
        Me.tButton12.TabIndex = 685
        Me.tButton12.Text = "بالا"
        Me.tButton12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(167, 570)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(92, 31)
        Me.Button13.TabIndex = 683
        Me.Button13.Text = "نوع نمودار"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(380, 570)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(118, 31)
        Me.Button12.TabIndex = 684
        Me.Button12.Text = "ذخیره تصویر نمودار"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button22)
        Me.Panel3.Controls.Add(Me.Button21)
        Me.Panel3.Controls.Add(Me.Button20)
        Me.Panel3.Controls.Add(Me.Button18)
        Me.Panel3.Controls.Add(Me.Button17)
        Me.Panel3.Controls.Add(Me.Button16)
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Controls.Add(Me.Button19)
        Me.Panel3.Location = New System.Drawing.Point(263, 350)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(109, 221)
        Me.Panel3.TabIndex = 686
        Me.Panel3.Visible = False
        '
        'Button22
        '
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.Location = New System.Drawing.Point(3, 137)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(102, 26)
        Me.Button22.TabIndex = 692
        Me.Button22.Text = "ابر"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.Location = New System.Drawing.Point(3, 193)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(102, 26)
        Me.Button21.TabIndex = 691
        Me.Button21.Text = "پاک کردن اشکال"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.Location = New System.Drawing.Point(3, 110)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(102, 26)
        Me.Button20.TabIndex = 690
        Me.Button20.Text = "چند ضلعی"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(3, 164)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(102, 26)
        Me.Button18.TabIndex = 689
        Me.Button18.Text = "متن"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.Location = New System.Drawing.Point(3, 83)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(102, 26)
        Me.Button17.TabIndex = 688
        Me.Button17.Text = "مستطیل"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(3, 55)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(102, 26)
        Me.Button16.TabIndex = 687
        Me.Button16.Text = "دایره"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.Location = New System.Drawing.Point(3, 28)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(102, 26)
        Me.Button15.TabIndex = 686
        Me.Button15.Text = "خط"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.Location = New System.Drawing.Point(3, 1)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(102, 26)
        Me.Button19.TabIndex = 685
        Me.Button19.Text = "فلش"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox8.AutoEllipsis = True
        Me.CheckBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox8.Image = My.Resources.Resources.report
        Me.CheckBox8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox8.Location = New System.Drawing.Point(263, 570)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(111, 31)
        Me.CheckBox8.TabIndex = 687
        Me.CheckBox8.Text = "رسم اشکال"
        Me.CheckBox8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(763, 570)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(58, 31)
        Me.Button24.TabIndex = 689
        Me.Button24.Text = "راهنما"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Chart1
        '
        Me.Chart1.BackGradientEndColor = System.Drawing.Color.White
        Me.Chart1.BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
        Me.Chart1.BorderLineColor = System.Drawing.Color.Gray
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.Khaki
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.Olive
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        ChartArea1.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea1.AxisX.LabelsAutoFit = False
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisX.MinorTickMark.Size = 2.0!
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.LabelsAutoFit = False
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisY.MinorTickMark.Size = 2.0!
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.Name = "Default"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Far
        Legend1.AutoFitText = False
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.BorderColor = System.Drawing.Color.Transparent
        Legend1.Docking = Dundas.Charting.WinControl.LegendDocking.Top
        Legend1.DockToChartArea = "Default"
        Legend1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.Name = "Default"
        Legend1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(2, 75)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(8, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BackGradientEndColor = System.Drawing.Color.Khaki
        Series1.BackGradientType = Dundas.Charting.WinControl.GradientType.VerticalCenter
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series1.CustomAttributes = "LabelStyle=Top"
        Series1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Series1.Name = "امانت"
        Series1.PaletteCustomColors = New System.Drawing.Color(-1) {}
        Series1.ShadowOffset = 2
        Series1.ShowLabelAsValue = True
        Series1.SmartLabels.Enabled = True
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(817, 490)
        Me.Chart1.TabIndex = 688
        Me.Chart1.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Title1.Name = "Title1"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Title2.Name = "Title2"
        Me.Chart1.Titles.Add(Title1)
        Me.Chart1.Titles.Add(Title2)
        Me.Chart1.UI.Toolbar.BorderSkin.PageColor = System.Drawing.Color.Transparent
        Me.Chart1.UI.Toolbar.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        '
        'msg_panel
        '
        Me.msg_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.msg_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msg_panel.Controls.Add(Me.Button25)
        Me.msg_panel.Controls.Add(Me.msg_Label)
        Me.msg_panel.Controls.Add(Me.Label27)
        Me.msg_panel.Location = New System.Drawing.Point(316, 237)
        Me.msg_panel.Name = "msg_panel"
        Me.msg_panel.Size = New System.Drawing.Size(218, 90)
        Me.msg_panel.TabIndex = 690
        Me.msg_panel.Visible = False
        '
        'Button25
        '
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(2, 64)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(49, 23)
        Me.Button25.TabIndex = 2
        Me.Button25.Text = "انصراف"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'msg_Label
        '
        Me.msg_Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.msg_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.msg_Label.Location = New System.Drawing.Point(3, 37)
        Me.msg_Label.Name = "msg_Label"
        Me.msg_Label.Size = New System.Drawing.Size(208, 25)
        Me.msg_Label.TabIndex = 1
        Me.msg_Label.Text = "در حال آماده سازی برنامه"
        Me.msg_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label27.Location = New System.Drawing.Point(2, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(211, 24)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "لطفا کمی صبر کنید ..."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SandoqBindingSource
        '
        Me.SandoqBindingSource.DataMember = "sandoq"
        Me.SandoqBindingSource.DataSource = Me.Cyvoro
        '
        'SandoqTableAdapter
        '
        Me.SandoqTableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(304, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 14)
        Me.Label3.TabIndex = 804
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(221, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 14)
        Me.Label2.TabIndex = 805
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumericUpDown1.Location = New System.Drawing.Point(252, 34)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1460, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1360, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDown1.TabIndex = 803
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1390, 0, 0, 0})
        '
        'ComboBox2
        '
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند", "همه ماه ها"})
        Me.ComboBox2.Location = New System.Drawing.Point(117, 34)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(102, 21)
        Me.ComboBox2.TabIndex = 806
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(4, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button1.Size = New System.Drawing.Size(101, 25)
        Me.Button1.TabIndex = 802
        Me.Button1.TabStop = False
        Me.Button1.Text = "نمایش اطلاعات"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chart_rep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(823, 612)
        Me.Controls.Add(Me.msg_panel)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.book_num_book_info)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button5)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "chart_rep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش  پرطرفدارترین کتاب ها و اسناد از نظر امانی"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.to_month1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.from_month1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.year_Numeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.to_month, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.from_month, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.year_Num2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msg_panel.ResumeLayout(False)
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SandoqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StiReportDataSource1 As Stimulsoft.Report.Design.StiReportDataSource
    Friend WithEvents چاپToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents book_num_book_info As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents year_Num2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents tButton12 As System.Windows.Forms.Button
    Friend WithEvents lButton17 As System.Windows.Forms.Button
    Friend WithEvents rButton16 As System.Windows.Forms.Button
    Friend WithEvents bButton15 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents msg_panel As System.Windows.Forms.Panel
    Friend WithEvents msg_Label As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents to_month As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents from_month As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents to_month1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents from_month1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents year_Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents vam_chart_type_cb As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents vam_chart_typelabel As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents SandoqBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SandoqTableAdapter As zaltatra.cyvoroTableAdapters.sandoqTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
