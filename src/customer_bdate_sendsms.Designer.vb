<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customer_bdate_sendsms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customer_bdate_sendsms))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.print_strip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.چاپکارتاعضاءToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.گزارشهایدلخواهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StiReport1 = New Stimulsoft.Report.StiReport()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.numLabel3 = New System.Windows.Forms.Label()
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.lnameLabel4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox_month = New System.Windows.Forms.ComboBox()
        Me.ComboBox_dayy = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InfoTableAdapter = New zaltatra.cyvoroTableAdapters.infoTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.sms_send_menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.moblie_lbl = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        Me.DataGridView1.Location = New System.Drawing.Point(6, 45)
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
        Me.DataGridView1.Size = New System.Drawing.Size(737, 404)
        Me.DataGridView1.TabIndex = 16
        Me.DataGridView1.TabStop = False
        '
        'print_strip
        '
        Me.print_strip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.چاپکارتاعضاءToolStripMenuItem, Me.ToolStripSeparator1, Me.گزارشهایدلخواهToolStripMenuItem})
        Me.print_strip.Name = "print_strip"
        Me.print_strip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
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
        Me.Button3.Size = New System.Drawing.Size(135, 34)
        Me.Button3.TabIndex = 50
        Me.Button3.Text = "نمایش همه اطلاعات"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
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
        Me.Button2.Location = New System.Drawing.Point(5, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(202, 32)
        Me.Button2.TabIndex = 819
        Me.Button2.Text = "ارسال پیامک  تولدت مبارک به اعضاء"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = My.Resources.Resources.printer11
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(147, 456)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(111, 34)
        Me.Button4.TabIndex = 822
        Me.Button4.Text = "چاپ لیست"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button5.Image = My.Resources.Resources.user_Image
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(290, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(171, 32)
        Me.Button5.TabIndex = 823
        Me.Button5.Text = "نمایش متولدین تاریخ انتخابی"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox_month
        '
        Me.ComboBox_month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_month.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_month.FormattingEnabled = True
        Me.ComboBox_month.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.ComboBox_month.Location = New System.Drawing.Point(476, 14)
        Me.ComboBox_month.Name = "ComboBox_month"
        Me.ComboBox_month.Size = New System.Drawing.Size(69, 22)
        Me.ComboBox_month.TabIndex = 824
        '
        'ComboBox_dayy
        '
        Me.ComboBox_dayy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_dayy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_dayy.FormattingEnabled = True
        Me.ComboBox_dayy.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ComboBox_dayy.Location = New System.Drawing.Point(578, 14)
        Me.ComboBox_dayy.Name = "ComboBox_dayy"
        Me.ComboBox_dayy.Size = New System.Drawing.Size(69, 22)
        Me.ComboBox_dayy.TabIndex = 825
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(675, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 14)
        Me.Label1.TabIndex = 826
        Me.Label1.Text = "تاریخ تولد:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(647, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 14)
        Me.Label2.TabIndex = 827
        Me.Label2.Text = "روز:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(547, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 14)
        Me.Label3.TabIndex = 828
        Me.Label3.Text = "ماه:"
        '
        'InfoTableAdapter
        '
        Me.InfoTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ComboBox_dayy)
        Me.Panel1.Controls.Add(Me.ComboBox_month)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(737, 46)
        Me.Panel1.TabIndex = 829
        '
        'sms_send_menu
        '
        Me.sms_send_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem, Me.ارسالپیامکبهجدولبالاToolStripMenuItem})
        Me.sms_send_menu.Name = "sms_send_menu"
        Me.sms_send_menu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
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
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem.Text = "ارسال پیامک به جدول پایین"
        '
        'moblie_lbl
        '
        Me.moblie_lbl.AutoSize = True
        Me.moblie_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "mobile", True))
        Me.moblie_lbl.Location = New System.Drawing.Point(772, 160)
        Me.moblie_lbl.Name = "moblie_lbl"
        Me.moblie_lbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.moblie_lbl.Size = New System.Drawing.Size(37, 14)
        Me.moblie_lbl.TabIndex = 830
        Me.moblie_lbl.Text = "موبایل"
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(674, 456)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 32)
        Me.Button8.TabIndex = 831
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'customer_bdate_sendsms
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(749, 493)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.moblie_lbl)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.lnameLabel4)
        Me.Controls.Add(Me.numLabel3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ComboBox2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 9)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "customer_bdate_sendsms"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ارسال پیامک به متولدین امروز"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.sms_send_menu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StiReport1 As Stimulsoft.Report.StiReport
    Friend WithEvents print_strip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents چاپکارتاعضاءToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents گزارشهایدلخواهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents numLabel3 As System.Windows.Forms.Label
    Friend WithEvents lnameLabel4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents InfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoroTableAdapters.infoTableAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox_month As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_dayy As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents sms_send_menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ارسالپیامکبهردیفانتخابیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ارسالپیامکبهجدولبالاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents moblie_lbl As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
