<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class search_print_customer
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(search_print_customer))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.auto_searchCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.print_strip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.چاپکارتاعضاءToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.گزارشهایدلخواهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StiReport1 = New Stimulsoft.Report.StiReport()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.numLabel3 = New System.Windows.Forms.Label()
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.lnameLabel4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.InfoTableAdapter = New zaltatra.cyvoroTableAdapters.infoTableAdapter()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.sms_send_menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.moblie_lbl = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sms_send_menu.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 46)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Size = New System.Drawing.Size(737, 397)
        Me.DataGridView1.TabIndex = 16
        Me.DataGridView1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(478, 11)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox1.Size = New System.Drawing.Size(149, 22)
        Me.ComboBox1.TabIndex = 26
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(360, 11)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(101, 22)
        Me.TextBox1.TabIndex = 25
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(263, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(90, 29)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Enter جستجو"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.auto_searchCheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(737, 47)
        Me.Panel1.TabIndex = 27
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
        Me.CheckBox1.Size = New System.Drawing.Size(119, 18)
        Me.CheckBox1.TabIndex = 31
        Me.CheckBox1.Text = "جستجو بین کلمات"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(629, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(103, 14)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "جستجو بر اساس :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(461, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(19, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "="
        '
        'print_strip
        '
        Me.print_strip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.چاپکارتاعضاءToolStripMenuItem, Me.ToolStripSeparator1, Me.گزارشهایدلخواهToolStripMenuItem})
        Me.print_strip.Name = "print_strip"
        Me.print_strip.Size = New System.Drawing.Size(169, 54)
        '
        'چاپکارتاعضاءToolStripMenuItem
        '
        Me.چاپکارتاعضاءToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.چاپکارتاعضاءToolStripMenuItem.Name = "چاپکارتاعضاءToolStripMenuItem"
        Me.چاپکارتاعضاءToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.چاپکارتاعضاءToolStripMenuItem.Text = "چاپ کارت اعضاء"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(165, 6)
        '
        'گزارشهایدلخواهToolStripMenuItem
        '
        Me.گزارشهایدلخواهToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.گزارشهایدلخواهToolStripMenuItem.Name = "گزارشهایدلخواهToolStripMenuItem"
        Me.گزارشهایدلخواهToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.گزارشهایدلخواهToolStripMenuItem.Text = "گزارش های دلخواه"
        '
        'StiReport1
        '
        Me.StiReport1.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.StiReport1.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.StiReport1.ReportAlias = "Report"
        Me.StiReport1.ReportGuid = "4b17422489554c8497bd3291bef490d3"
        Me.StiReport1.ReportName = "Report"
        Me.StiReport1.ReportSource = resources.GetString("StiReport1.ReportSource")
        Me.StiReport1.ReportUnit = Stimulsoft.Report.StiReportUnitType.Centimeters
        Me.StiReport1.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.StiReport1.UseProgressInThread = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"نام", "نام خانوادگی", "شماره کارت", "تاریخ شروع عضویت", "تاریخ پایان عضویت", "کد ملی", "تاریخ تولد", "شماره ی شناسنامه", "وضعیت تاهل", "تعداد کتاب قابل دریافت", "جنسیت", "شماره ی دانشجویی", "شغل", "شماره سیستم", "شماره ی سریال"})
        Me.ComboBox2.Location = New System.Drawing.Point(760, 77)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox2.Size = New System.Drawing.Size(153, 22)
        Me.ComboBox2.TabIndex = 34
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.Image = My.Resources.Resources.books
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(6, 456)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 30)
        Me.Button3.TabIndex = 50
        Me.Button3.Text = "نمایش همه اطلاعات"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button5.Image = My.Resources.Resources.button_attachment_red
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(589, 456)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(154, 30)
        Me.Button5.TabIndex = 49
        Me.Button5.Tag = "2"
        Me.Button5.Text = "ضمیمه های ردیف انتخابی"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'numLabel3
        '
        Me.numLabel3.AutoSize = True
        Me.numLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "num", True))
        Me.numLabel3.Location = New System.Drawing.Point(760, 108)
        Me.numLabel3.Name = "numLabel3"
        Me.numLabel3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.numLabel3.Size = New System.Drawing.Size(65, 14)
        Me.numLabel3.TabIndex = 51
        Me.numLabel3.Text = "کد سیستم"
        '
        'InfoBindingSource
        '
        Me.InfoBindingSource.DataMember = "info"
        Me.InfoBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lnameLabel4
        '
        Me.lnameLabel4.AutoSize = True
        Me.lnameLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "l_name", True))
        Me.lnameLabel4.Location = New System.Drawing.Point(760, 132)
        Me.lnameLabel4.Name = "lnameLabel4"
        Me.lnameLabel4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lnameLabel4.Size = New System.Drawing.Size(72, 14)
        Me.lnameLabel4.TabIndex = 52
        Me.lnameLabel4.Text = "نام خانوادگی"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.Image = My.Resources.Resources.Smartphone
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(222, 456)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 30)
        Me.Button2.TabIndex = 819
        Me.Button2.Text = "ارسال پیامک به اعضاء"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(450, 331)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 126)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 821
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.Location = New System.Drawing.Point(485, 456)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(98, 30)
        Me.CheckBox2.TabIndex = 820
        Me.CheckBox2.Text = "تصویر عضو"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'InfoTableAdapter
        '
        Me.InfoTableAdapter.ClearBeforeFill = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = My.Resources.Resources.printer11
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(368, 456)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(111, 30)
        Me.Button4.TabIndex = 822
        Me.Button4.Text = "چاپ لیست"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'sms_send_menu
        '
        Me.sms_send_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem, Me.ارسالپیامکبهجدولبالاToolStripMenuItem})
        Me.sms_send_menu.Name = "sms_send_menu"
        Me.sms_send_menu.Size = New System.Drawing.Size(213, 48)
        '
        'ارسالپیامکبهردیفانتخابیToolStripMenuItem
        '
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem.Name = "ارسالپیامکبهردیفانتخابیToolStripMenuItem"
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem.Text = "ارسال  پیامک به ردیف انتخابی"
        '
        'ارسالپیامکبهجدولبالاToolStripMenuItem
        '
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem.Name = "ارسالپیامکبهجدولبالاToolStripMenuItem"
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem.Text = "ارسال پیامک به جدول بالا"
        '
        'moblie_lbl
        '
        Me.moblie_lbl.AutoSize = True
        Me.moblie_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "mobile", True))
        Me.moblie_lbl.Location = New System.Drawing.Point(772, 172)
        Me.moblie_lbl.Name = "moblie_lbl"
        Me.moblie_lbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.moblie_lbl.Size = New System.Drawing.Size(37, 14)
        Me.moblie_lbl.TabIndex = 824
        Me.moblie_lbl.Text = "موبایل"
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(147, 456)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 30)
        Me.Button8.TabIndex = 825
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'search_print_customer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(750, 493)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.moblie_lbl)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lnameLabel4)
        Me.Controls.Add(Me.numLabel3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ComboBox2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 9)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "search_print_customer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "جستجو و چاپ لیست مشخصات اعضا"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sms_send_menu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents StiReport1 As Stimulsoft.Report.StiReport
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents print_strip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents چاپکارتاعضاءToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents گزارشهایدلخواهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents auto_searchCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents numLabel3 As System.Windows.Forms.Label
    Friend WithEvents lnameLabel4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents InfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoroTableAdapters.infoTableAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents sms_send_menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ارسالپیامکبهردیفانتخابیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ارسالپیامکبهجدولبالاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents moblie_lbl As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
