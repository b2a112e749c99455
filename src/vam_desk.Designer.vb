<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_desk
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
        Dim Date_rezervLabel As System.Windows.Forms.Label
        Dim Date_darkhastLabel As System.Windows.Forms.Label
        Dim Tedad_roz_darkhastLabel As System.Windows.Forms.Label
        Dim NumLabel2 As System.Windows.Forms.Label
        Dim Date_darkhastLabel1 As System.Windows.Forms.Label
        Dim Book_info_1_numLabel As System.Windows.Forms.Label
        Dim Date_darkhastLabel2 As System.Windows.Forms.Label
        Dim Tedad_roz_darkhastLabel1 As System.Windows.Forms.Label
        Dim Customer_info_numLabel1 As System.Windows.Forms.Label
        Dim Book_info1_codeLabel As System.Windows.Forms.Label
        Dim Book_info_1_codLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vam_desk))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.vam_numLabel = New System.Windows.Forms.Label()
        Me.VamtotalrepBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Book_info_1_codTextBox = New System.Windows.Forms.TextBox()
        Me.Book_info1_codeTextBox = New System.Windows.Forms.TextBox()
        Me.Customer_info_numTextBox = New System.Windows.Forms.TextBox()
        Me.Tedad_roz_darkhastTextBox1 = New System.Windows.Forms.TextBox()
        Me.Date_darkhastTextBox2 = New System.Windows.Forms.TextBox()
        Me.Book_info_1_numTextBox = New System.Windows.Forms.TextBox()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.Tedad_roz_darkhastTextBox = New System.Windows.Forms.TextBox()
        Me.Date_darkhastTextBox = New System.Windows.Forms.TextBox()
        Me.Date_rezervTextBox = New System.Windows.Forms.TextBox()
        Me.StiReport1 = New Stimulsoft.Report.StiReport()
        Me.Date_darkhastTextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Vam_requestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.request_st2_tb = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.mandeh_avg_hesab2_tb = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.mandeh2_tb = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.num_TextBox3 = New System.Windows.Forms.TextBox()
        Me.auto_change_pic_cb = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.msg_Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.request_cash_tb = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.request_st_tb = New System.Windows.Forms.TextBox()
        Me.account_num_tb = New System.Windows.Forms.TextBox()
        Me.mandeh_avg_hesab_tb = New System.Windows.Forms.TextBox()
        Me.customer_lname_tb = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.m_3_3_1 = New System.Windows.Forms.Button()
        Me.msg_Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.m_3_3_2 = New System.Windows.Forms.Button()
        Me.m_3_3_3 = New System.Windows.Forms.Button()
        Me.m_3_3_4 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.rep = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.چاپاطلاعاتوامToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.فرمتعهدپرداختاقساطToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.requestNumLabel1 = New System.Windows.Forms.Label()
        Me.VamtotalrepTableAdapter = New zaltatra.cyvoroTableAdapters.vamtotalrepTableAdapter()
        Me.Vam_requestTableAdapter = New zaltatra.cyvoroTableAdapters.vam_requestTableAdapter()
        Me.SumOfqest_amountLabel1 = New System.Windows.Forms.Label()
        Me.Vam_zamenTableAdapter = New zaltatra.cyvoroTableAdapters.vam_zamenTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.help_cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.نکاتتکمیلیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشثبتچکهایبرگشتیمشتریانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشچاپاطلاعاتضامنهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشچاپفرمتعهدرسیدوToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشچاپدفترچهاقساطToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Date_rezervLabel = New System.Windows.Forms.Label()
        Date_darkhastLabel = New System.Windows.Forms.Label()
        Tedad_roz_darkhastLabel = New System.Windows.Forms.Label()
        NumLabel2 = New System.Windows.Forms.Label()
        Date_darkhastLabel1 = New System.Windows.Forms.Label()
        Book_info_1_numLabel = New System.Windows.Forms.Label()
        Date_darkhastLabel2 = New System.Windows.Forms.Label()
        Tedad_roz_darkhastLabel1 = New System.Windows.Forms.Label()
        Customer_info_numLabel1 = New System.Windows.Forms.Label()
        Book_info1_codeLabel = New System.Windows.Forms.Label()
        Book_info_1_codLabel = New System.Windows.Forms.Label()
        CType(Me.VamtotalrepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Vam_requestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msg_Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.msg_Panel3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rep.SuspendLayout()
        Me.help_cmenu.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Date_rezervLabel
        '
        resources.ApplyResources(Date_rezervLabel, "Date_rezervLabel")
        Date_rezervLabel.Name = "Date_rezervLabel"
        '
        'Date_darkhastLabel
        '
        resources.ApplyResources(Date_darkhastLabel, "Date_darkhastLabel")
        Date_darkhastLabel.Name = "Date_darkhastLabel"
        '
        'Tedad_roz_darkhastLabel
        '
        resources.ApplyResources(Tedad_roz_darkhastLabel, "Tedad_roz_darkhastLabel")
        Tedad_roz_darkhastLabel.Name = "Tedad_roz_darkhastLabel"
        '
        'NumLabel2
        '
        resources.ApplyResources(NumLabel2, "NumLabel2")
        NumLabel2.Name = "NumLabel2"
        '
        'Date_darkhastLabel1
        '
        resources.ApplyResources(Date_darkhastLabel1, "Date_darkhastLabel1")
        Date_darkhastLabel1.Name = "Date_darkhastLabel1"
        '
        'Book_info_1_numLabel
        '
        resources.ApplyResources(Book_info_1_numLabel, "Book_info_1_numLabel")
        Book_info_1_numLabel.Name = "Book_info_1_numLabel"
        '
        'Date_darkhastLabel2
        '
        resources.ApplyResources(Date_darkhastLabel2, "Date_darkhastLabel2")
        Date_darkhastLabel2.Name = "Date_darkhastLabel2"
        '
        'Tedad_roz_darkhastLabel1
        '
        resources.ApplyResources(Tedad_roz_darkhastLabel1, "Tedad_roz_darkhastLabel1")
        Tedad_roz_darkhastLabel1.Name = "Tedad_roz_darkhastLabel1"
        '
        'Customer_info_numLabel1
        '
        resources.ApplyResources(Customer_info_numLabel1, "Customer_info_numLabel1")
        Customer_info_numLabel1.Name = "Customer_info_numLabel1"
        '
        'Book_info1_codeLabel
        '
        resources.ApplyResources(Book_info1_codeLabel, "Book_info1_codeLabel")
        Book_info1_codeLabel.Name = "Book_info1_codeLabel"
        '
        'Book_info_1_codLabel
        '
        resources.ApplyResources(Book_info_1_codLabel, "Book_info_1_codLabel")
        Book_info_1_codLabel.Name = "Book_info_1_codLabel"
        '
        'vam_numLabel
        '
        resources.ApplyResources(Me.vam_numLabel, "vam_numLabel")
        Me.vam_numLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "num", True))
        Me.vam_numLabel.Name = "vam_numLabel"
        '
        'VamtotalrepBindingSource
        '
        Me.VamtotalrepBindingSource.DataMember = "vamtotalrep"
        Me.VamtotalrepBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Book_info_1_codTextBox
        '
        resources.ApplyResources(Me.Book_info_1_codTextBox, "Book_info_1_codTextBox")
        Me.Book_info_1_codTextBox.Name = "Book_info_1_codTextBox"
        '
        'Book_info1_codeTextBox
        '
        resources.ApplyResources(Me.Book_info1_codeTextBox, "Book_info1_codeTextBox")
        Me.Book_info1_codeTextBox.Name = "Book_info1_codeTextBox"
        '
        'Customer_info_numTextBox
        '
        resources.ApplyResources(Me.Customer_info_numTextBox, "Customer_info_numTextBox")
        Me.Customer_info_numTextBox.Name = "Customer_info_numTextBox"
        '
        'Tedad_roz_darkhastTextBox1
        '
        resources.ApplyResources(Me.Tedad_roz_darkhastTextBox1, "Tedad_roz_darkhastTextBox1")
        Me.Tedad_roz_darkhastTextBox1.Name = "Tedad_roz_darkhastTextBox1"
        '
        'Date_darkhastTextBox2
        '
        resources.ApplyResources(Me.Date_darkhastTextBox2, "Date_darkhastTextBox2")
        Me.Date_darkhastTextBox2.Name = "Date_darkhastTextBox2"
        '
        'Book_info_1_numTextBox
        '
        resources.ApplyResources(Me.Book_info_1_numTextBox, "Book_info_1_numTextBox")
        Me.Book_info_1_numTextBox.Name = "Book_info_1_numTextBox"
        '
        'NumTextBox
        '
        resources.ApplyResources(Me.NumTextBox, "NumTextBox")
        Me.NumTextBox.Name = "NumTextBox"
        '
        'Tedad_roz_darkhastTextBox
        '
        resources.ApplyResources(Me.Tedad_roz_darkhastTextBox, "Tedad_roz_darkhastTextBox")
        Me.Tedad_roz_darkhastTextBox.Name = "Tedad_roz_darkhastTextBox"
        '
        'Date_darkhastTextBox
        '
        resources.ApplyResources(Me.Date_darkhastTextBox, "Date_darkhastTextBox")
        Me.Date_darkhastTextBox.Name = "Date_darkhastTextBox"
        '
        'Date_rezervTextBox
        '
        resources.ApplyResources(Me.Date_rezervTextBox, "Date_rezervTextBox")
        Me.Date_rezervTextBox.Name = "Date_rezervTextBox"
        '
        'StiReport1
        '
        Me.StiReport1.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.StiReport1.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.StiReport1.ReportAlias = "Report"
        Me.StiReport1.ReportGuid = "697ceda242dc41a79974693e2dabd7d0"
        Me.StiReport1.ReportName = "Report"
        Me.StiReport1.ReportSource = resources.GetString("StiReport1.ReportSource")
        Me.StiReport1.ReportUnit = Stimulsoft.Report.StiReportUnitType.Centimeters
        Me.StiReport1.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.StiReport1.UseProgressInThread = False
        '
        'Date_darkhastTextBox1
        '
        resources.ApplyResources(Me.Date_darkhastTextBox1, "Date_darkhastTextBox1")
        Me.Date_darkhastTextBox1.Name = "Date_darkhastTextBox1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'ComboBox2
        '
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.request_st2_tb)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.mandeh_avg_hesab2_tb)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.mandeh2_tb)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.num_TextBox3)
        Me.Panel2.Controls.Add(Me.auto_change_pic_cb)
        Me.Panel2.Controls.Add(Me.Panel8)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Beige
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "cash", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N0"))
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.TabStop = False
        '
        'Vam_requestBindingSource
        '
        Me.Vam_requestBindingSource.DataMember = "vam_request"
        Me.Vam_requestBindingSource.DataSource = Me.Cyvoro
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'request_st2_tb
        '
        Me.request_st2_tb.BackColor = System.Drawing.Color.Beige
        Me.request_st2_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "paid_status", True))
        resources.ApplyResources(Me.request_st2_tb, "request_st2_tb")
        Me.request_st2_tb.Name = "request_st2_tb"
        Me.request_st2_tb.ReadOnly = True
        Me.request_st2_tb.TabStop = False
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'mandeh_avg_hesab2_tb
        '
        Me.mandeh_avg_hesab2_tb.BackColor = System.Drawing.Color.Beige
        Me.mandeh_avg_hesab2_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "avg_mablaq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N0"))
        resources.ApplyResources(Me.mandeh_avg_hesab2_tb, "mandeh_avg_hesab2_tb")
        Me.mandeh_avg_hesab2_tb.Name = "mandeh_avg_hesab2_tb"
        Me.mandeh_avg_hesab2_tb.ReadOnly = True
        Me.mandeh_avg_hesab2_tb.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Beige
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "account_num", True))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.TabStop = False
        '
        'mandeh2_tb
        '
        Me.mandeh2_tb.BackColor = System.Drawing.Color.Beige
        Me.mandeh2_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "mandeh", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N0"))
        resources.ApplyResources(Me.mandeh2_tb, "mandeh2_tb")
        Me.mandeh2_tb.Name = "mandeh2_tb"
        Me.mandeh2_tb.ReadOnly = True
        Me.mandeh2_tb.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Beige
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "name", True))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle36
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView1.TabStop = False
        '
        'num_TextBox3
        '
        Me.num_TextBox3.BackColor = System.Drawing.Color.Beige
        Me.num_TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "account_num", True))
        resources.ApplyResources(Me.num_TextBox3, "num_TextBox3")
        Me.num_TextBox3.ForeColor = System.Drawing.Color.Maroon
        Me.num_TextBox3.Name = "num_TextBox3"
        Me.num_TextBox3.ReadOnly = True
        Me.num_TextBox3.TabStop = False
        '
        'auto_change_pic_cb
        '
        resources.ApplyResources(Me.auto_change_pic_cb, "auto_change_pic_cb")
        Me.auto_change_pic_cb.BackColor = System.Drawing.Color.Transparent
        Me.auto_change_pic_cb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.auto_change_pic_cb.Name = "auto_change_pic_cb"
        Me.auto_change_pic_cb.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'msg_Panel4
        '
        Me.msg_Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.msg_Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msg_Panel4.Controls.Add(Me.Label16)
        Me.msg_Panel4.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.msg_Panel4, "msg_Panel4")
        Me.msg_Panel4.Name = "msg_Panel4"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Beige
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.request_cash_tb)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.request_st_tb)
        Me.Panel3.Controls.Add(Me.account_num_tb)
        Me.Panel3.Controls.Add(Me.mandeh_avg_hesab_tb)
        Me.Panel3.Controls.Add(Me.customer_lname_tb)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label11)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'request_cash_tb
        '
        Me.request_cash_tb.BackColor = System.Drawing.Color.Beige
        Me.request_cash_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "cash", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N0"))
        resources.ApplyResources(Me.request_cash_tb, "request_cash_tb")
        Me.request_cash_tb.ForeColor = System.Drawing.Color.Maroon
        Me.request_cash_tb.Name = "request_cash_tb"
        Me.request_cash_tb.ReadOnly = True
        Me.request_cash_tb.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'request_st_tb
        '
        Me.request_st_tb.BackColor = System.Drawing.Color.Beige
        Me.request_st_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "paid_status", True))
        resources.ApplyResources(Me.request_st_tb, "request_st_tb")
        Me.request_st_tb.ForeColor = System.Drawing.Color.Maroon
        Me.request_st_tb.Name = "request_st_tb"
        Me.request_st_tb.ReadOnly = True
        Me.request_st_tb.TabStop = False
        '
        'account_num_tb
        '
        Me.account_num_tb.BackColor = System.Drawing.Color.Beige
        Me.account_num_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "account_num", True))
        resources.ApplyResources(Me.account_num_tb, "account_num_tb")
        Me.account_num_tb.ForeColor = System.Drawing.Color.Maroon
        Me.account_num_tb.Name = "account_num_tb"
        Me.account_num_tb.ReadOnly = True
        Me.account_num_tb.TabStop = False
        '
        'mandeh_avg_hesab_tb
        '
        Me.mandeh_avg_hesab_tb.BackColor = System.Drawing.Color.Beige
        Me.mandeh_avg_hesab_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "avg_mablaq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N0"))
        resources.ApplyResources(Me.mandeh_avg_hesab_tb, "mandeh_avg_hesab_tb")
        Me.mandeh_avg_hesab_tb.ForeColor = System.Drawing.Color.Maroon
        Me.mandeh_avg_hesab_tb.Name = "mandeh_avg_hesab_tb"
        Me.mandeh_avg_hesab_tb.ReadOnly = True
        Me.mandeh_avg_hesab_tb.TabStop = False
        '
        'customer_lname_tb
        '
        Me.customer_lname_tb.BackColor = System.Drawing.Color.Beige
        Me.customer_lname_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "name", True))
        resources.ApplyResources(Me.customer_lname_tb, "customer_lname_tb")
        Me.customer_lname_tb.ForeColor = System.Drawing.Color.Maroon
        Me.customer_lname_tb.Name = "customer_lname_tb"
        Me.customer_lname_tb.ReadOnly = True
        Me.customer_lname_tb.TabStop = False
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.m_3_3_1)
        Me.Panel4.Controls.Add(Me.msg_Panel3)
        Me.Panel4.Controls.Add(Me.m_3_3_2)
        Me.Panel4.Controls.Add(Me.m_3_3_3)
        Me.Panel4.Controls.Add(Me.m_3_3_4)
        Me.Panel4.Controls.Add(Me.DataGridView2)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = My.Resources.Resources.Print
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'm_3_3_1
        '
        resources.ApplyResources(Me.m_3_3_1, "m_3_3_1")
        Me.m_3_3_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_3_3_1.Image = My.Resources.Resources.button_cancel
        Me.m_3_3_1.Name = "m_3_3_1"
        Me.m_3_3_1.UseVisualStyleBackColor = True
        '
        'msg_Panel3
        '
        Me.msg_Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.msg_Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msg_Panel3.Controls.Add(Me.Label6)
        Me.msg_Panel3.Controls.Add(Me.Label7)
        resources.ApplyResources(Me.msg_Panel3, "msg_Panel3")
        Me.msg_Panel3.Name = "msg_Panel3"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'm_3_3_2
        '
        Me.m_3_3_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_3_3_2.Image = My.Resources.Resources.button_ok2_24
        resources.ApplyResources(Me.m_3_3_2, "m_3_3_2")
        Me.m_3_3_2.Name = "m_3_3_2"
        Me.m_3_3_2.UseVisualStyleBackColor = True
        '
        'm_3_3_3
        '
        Me.m_3_3_3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.m_3_3_3, "m_3_3_3")
        Me.m_3_3_3.Name = "m_3_3_3"
        Me.m_3_3_3.UseVisualStyleBackColor = True
        '
        'm_3_3_4
        '
        resources.ApplyResources(Me.m_3_3_4, "m_3_3_4")
        Me.m_3_3_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m_3_3_4.Image = My.Resources.Resources.user_Image
        Me.m_3_3_4.Name = "m_3_3_4"
        Me.m_3_3_4.Tag = "40"
        Me.m_3_3_4.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'rep
        '
        resources.ApplyResources(Me.rep, "rep")
        Me.rep.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.چاپاطلاعاتوامToolStripMenuItem, Me.ToolStripSeparator7, Me.چاپاطلاعاتواموضامنینToolStripMenuItem, Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem, Me.ToolStripSeparator1, Me.فرمتعهدپرداختاقساطToolStripMenuItem, Me.برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripMenuItem2, Me.ToolStripSeparator3})
        Me.rep.Name = "rep"
        '
        'چاپاطلاعاتوامToolStripMenuItem
        '
        resources.ApplyResources(Me.چاپاطلاعاتوامToolStripMenuItem, "چاپاطلاعاتوامToolStripMenuItem")
        Me.چاپاطلاعاتوامToolStripMenuItem.Name = "چاپاطلاعاتوامToolStripMenuItem"
        Me.چاپاطلاعاتوامToolStripMenuItem.Tag = "44"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'چاپاطلاعاتواموضامنینToolStripMenuItem
        '
        resources.ApplyResources(Me.چاپاطلاعاتواموضامنینToolStripMenuItem, "چاپاطلاعاتواموضامنینToolStripMenuItem")
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem.Name = "چاپاطلاعاتواموضامنینToolStripMenuItem"
        Me.چاپاطلاعاتواموضامنینToolStripMenuItem.Tag = "42"
        '
        'چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem
        '
        resources.ApplyResources(Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem, "چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem")
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Name = "چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem"
        Me.چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem.Tag = "41"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'فرمتعهدپرداختاقساطToolStripMenuItem
        '
        resources.ApplyResources(Me.فرمتعهدپرداختاقساطToolStripMenuItem, "فرمتعهدپرداختاقساطToolStripMenuItem")
        Me.فرمتعهدپرداختاقساطToolStripMenuItem.Name = "فرمتعهدپرداختاقساطToolStripMenuItem"
        Me.فرمتعهدپرداختاقساطToolStripMenuItem.Tag = "44"
        '
        'برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem
        '
        resources.ApplyResources(Me.برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem, "برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem")
        Me.برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem.Name = "برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem"
        Me.برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem.Tag = "22"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripMenuItem2
        '
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Tag = "44"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'requestNumLabel1
        '
        Me.requestNumLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "num", True))
        resources.ApplyResources(Me.requestNumLabel1, "requestNumLabel1")
        Me.requestNumLabel1.Name = "requestNumLabel1"
        '
        'VamtotalrepTableAdapter
        '
        Me.VamtotalrepTableAdapter.ClearBeforeFill = True
        '
        'Vam_requestTableAdapter
        '
        Me.Vam_requestTableAdapter.ClearBeforeFill = True
        '
        'SumOfqest_amountLabel1
        '
        Me.SumOfqest_amountLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamtotalrepBindingSource, "SumOfqest_amount", True))
        resources.ApplyResources(Me.SumOfqest_amountLabel1, "SumOfqest_amountLabel1")
        Me.SumOfqest_amountLabel1.Name = "SumOfqest_amountLabel1"
        '
        'Vam_zamenTableAdapter
        '
        Me.Vam_zamenTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 700
        '
        'help_cmenu
        '
        Me.help_cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem, Me.ToolStripSeparator6, Me.نکاتتکمیلیToolStripMenuItem, Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem, Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem, Me.روشثبتچکهایبرگشتیمشتریانToolStripMenuItem, Me.ToolStripSeparator4, Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem, Me.روشچاپاطلاعاتضامنهاToolStripMenuItem, Me.روشچاپفرمتعهدرسیدوToolStripMenuItem, Me.روشچاپدفترچهاقساطToolStripMenuItem, Me.روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem, Me.ToolStripSeparator5})
        Me.help_cmenu.Name = "help_cmenu"
        resources.ApplyResources(Me.help_cmenu, "help_cmenu")
        Me.help_cmenu.ShowImageMargin = False
        '
        'روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem
        '
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Name = "روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem"
        resources.ApplyResources(Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem, "روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem")
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'نکاتتکمیلیToolStripMenuItem
        '
        Me.نکاتتکمیلیToolStripMenuItem.Name = "نکاتتکمیلیToolStripMenuItem"
        resources.ApplyResources(Me.نکاتتکمیلیToolStripMenuItem, "نکاتتکمیلیToolStripMenuItem")
        '
        'روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem
        '
        Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem.Name = "روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem"
        resources.ApplyResources(Me.روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem, "روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem")
        '
        'روشپرداختچکخودمانبهمشتریToolStripMenuItem
        '
        Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem.Name = "روشپرداختچکخودمانبهمشتریToolStripMenuItem"
        resources.ApplyResources(Me.روشپرداختچکخودمانبهمشتریToolStripMenuItem, "روشپرداختچکخودمانبهمشتریToolStripMenuItem")
        '
        'روشثبتچکهایبرگشتیمشتریانToolStripMenuItem
        '
        Me.روشثبتچکهایبرگشتیمشتریانToolStripMenuItem.Name = "روشثبتچکهایبرگشتیمشتریانToolStripMenuItem"
        resources.ApplyResources(Me.روشثبتچکهایبرگشتیمشتریانToolStripMenuItem, "روشثبتچکهایبرگشتیمشتریانToolStripMenuItem")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem
        '
        Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem.Name = "روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem"
        resources.ApplyResources(Me.روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem, "روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem")
        '
        'روشچاپاطلاعاتضامنهاToolStripMenuItem
        '
        Me.روشچاپاطلاعاتضامنهاToolStripMenuItem.Name = "روشچاپاطلاعاتضامنهاToolStripMenuItem"
        resources.ApplyResources(Me.روشچاپاطلاعاتضامنهاToolStripMenuItem, "روشچاپاطلاعاتضامنهاToolStripMenuItem")
        '
        'روشچاپفرمتعهدرسیدوToolStripMenuItem
        '
        Me.روشچاپفرمتعهدرسیدوToolStripMenuItem.Name = "روشچاپفرمتعهدرسیدوToolStripMenuItem"
        resources.ApplyResources(Me.روشچاپفرمتعهدرسیدوToolStripMenuItem, "روشچاپفرمتعهدرسیدوToolStripMenuItem")
        '
        'روشچاپدفترچهاقساطToolStripMenuItem
        '
        Me.روشچاپدفترچهاقساطToolStripMenuItem.Name = "روشچاپدفترچهاقساطToolStripMenuItem"
        resources.ApplyResources(Me.روشچاپدفترچهاقساطToolStripMenuItem, "روشچاپدفترچهاقساطToolStripMenuItem")
        '
        'روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem
        '
        Me.روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem.Name = "روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem"
        resources.ApplyResources(Me.روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem, "روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "40"
        '
        'vam_desk
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SumOfqest_amountLabel1)
        Me.Controls.Add(Me.vam_numLabel)
        Me.Controls.Add(Me.requestNumLabel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.msg_Panel4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "vam_desk"
        Me.ShowIcon = False
        CType(Me.VamtotalrepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Vam_requestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msg_Panel4.ResumeLayout(False)
        Me.msg_Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.msg_Panel3.ResumeLayout(False)
        Me.msg_Panel3.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rep.ResumeLayout(False)
        Me.help_cmenu.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Tedad_roz_darkhastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_darkhastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_rezervTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_darkhastTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Book_info_1_numTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_darkhastTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Tedad_roz_darkhastTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Customer_info_numTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Book_info1_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Book_info_1_codTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents mandeh_avg_hesab2_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents mandeh2_tb As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents request_st_tb As System.Windows.Forms.TextBox
    Friend WithEvents account_num_tb As System.Windows.Forms.TextBox
    Friend WithEvents mandeh_avg_hesab_tb As System.Windows.Forms.TextBox
    Friend WithEvents customer_lname_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents msg_Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents m_3_3_2 As System.Windows.Forms.Button
    Friend WithEvents m_3_3_3 As System.Windows.Forms.Button
    Friend WithEvents m_3_3_4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents msg_Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents request_st2_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Vam_requestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vam_requestTableAdapter As zaltatra.cyvoroTableAdapters.vam_requestTableAdapter
    Friend WithEvents request_cash_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents requestNumLabel1 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents vam_numLabel As System.Windows.Forms.Label
    Friend WithEvents VamtotalrepTableAdapter As zaltatra.cyvoroTableAdapters.vamtotalrepTableAdapter
    Friend WithEvents VamtotalrepBindingSource As System.Windows.Forms.BindingSource
    Dim WithEvents StiReport1 As Stimulsoft.Report.StiReport
    Friend WithEvents m_3_3_1 As System.Windows.Forms.Button
    Friend WithEvents SumOfqest_amountLabel1 As System.Windows.Forms.Label
    Friend WithEvents rep As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents چاپاطلاعاتواموضامنینToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents چاپاطلاعاتوامToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Vam_zamenTableAdapter As zaltatra.cyvoroTableAdapters.vam_zamenTableAdapter
    Friend WithEvents چاپاطلاعاتواموضامنینبصورتعمودیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents فرمتعهدپرداختاقساطToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents برگهرسیدتحویلمبلغوامبهمشتریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents num_TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents auto_change_pic_cb As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents help_cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نکاتتکمیلیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents روشتغییرصندوقپیشفرضبرنامهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشپرداختچکخودمانبهمشتریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشثبتچکهایبرگشتیمشتریانToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents روشنمایشلیستچکهایپرداختیبهمشتریطبقسررسیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents روشنمایشلیستچکهایدریافتیازمشتریطبقسررسیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشچاپاطلاعاتضامنهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشچاپفرمتعهدرسیدوToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشچاپدفترچهاقساطToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
