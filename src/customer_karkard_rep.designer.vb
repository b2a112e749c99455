<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customer_karkard_rep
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customer_karkard_rep))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Book_info_1_codTextBox = New System.Windows.Forms.TextBox()
        Me.Book_info1_codeTextBox = New System.Windows.Forms.TextBox()
        Me.Customer_info_numTextBox = New System.Windows.Forms.TextBox()
        Me.Tedad_roz_darkhastTextBox1 = New System.Windows.Forms.TextBox()
        Me.Date_darkhastTextBox2 = New System.Windows.Forms.TextBox()
        Me.Book_info_1_numTextBox = New System.Windows.Forms.TextBox()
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
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Customer_listBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.statusTextBox5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.mandeh_hesab_tb_side = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.F_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.num_TextBox3 = New System.Windows.Forms.TextBox()
        Me.auto_change_pic_cb = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.msg_Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.St_accountTextBox = New System.Windows.Forms.TextBox()
        Me.account_num_tb = New System.Windows.Forms.TextBox()
        Me.mandeh_hesab_tb_top = New System.Windows.Forms.TextBox()
        Me.customer_lname_tb = New System.Windows.Forms.TextBox()
        Me.customer_fnameTextBox10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.date_textbox = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.rb_all = New System.Windows.Forms.RadioButton()
        Me.rb_pre_month = New System.Windows.Forms.RadioButton()
        Me.rb_pre_week = New System.Windows.Forms.RadioButton()
        Me.msg_Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.reps = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.گزارشکارکردحسابمشتریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستواریزوبرداشتهاینقدیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.لیستچکهایدریافتیازمشتریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GhcustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Customer_listTableAdapter = New zaltatra.cyvoroTableAdapters.customer_listTableAdapter()
        Me.Gh_customerTableAdapter = New zaltatra.cyvoroTableAdapters.gh_customerTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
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
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Customer_listBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msg_Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.msg_Panel3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.reps.SuspendLayout()
        CType(Me.GhcustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel2.Controls.Add(Me.TextBox5)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.statusTextBox5)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.mandeh_hesab_tb_side)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.F_nameTextBox)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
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
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Beige
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "group_name", True))
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.TabStop = False
        '
        'Customer_listBindingSource
        '
        Me.Customer_listBindingSource.DataMember = "customer_list"
        Me.Customer_listBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'statusTextBox5
        '
        Me.statusTextBox5.BackColor = System.Drawing.Color.Beige
        Me.statusTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "st_account", True))
        resources.ApplyResources(Me.statusTextBox5, "statusTextBox5")
        Me.statusTextBox5.Name = "statusTextBox5"
        Me.statusTextBox5.ReadOnly = True
        Me.statusTextBox5.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Beige
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.TabStop = False
        '
        'mandeh_hesab_tb_side
        '
        Me.mandeh_hesab_tb_side.BackColor = System.Drawing.Color.Beige
        Me.mandeh_hesab_tb_side.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "balance", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0", "N0"))
        resources.ApplyResources(Me.mandeh_hesab_tb_side, "mandeh_hesab_tb_side")
        Me.mandeh_hesab_tb_side.Name = "mandeh_hesab_tb_side"
        Me.mandeh_hesab_tb_side.ReadOnly = True
        Me.mandeh_hesab_tb_side.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Beige
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "l_name", True))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.TabStop = False
        '
        'F_nameTextBox
        '
        Me.F_nameTextBox.BackColor = System.Drawing.Color.Beige
        Me.F_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "f_name", True))
        resources.ApplyResources(Me.F_nameTextBox, "F_nameTextBox")
        Me.F_nameTextBox.Name = "F_nameTextBox"
        Me.F_nameTextBox.ReadOnly = True
        Me.F_nameTextBox.TabStop = False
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
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.TabStop = False
        '
        'num_TextBox3
        '
        Me.num_TextBox3.BackColor = System.Drawing.Color.Beige
        Me.num_TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "num", True))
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
        Me.Panel3.Controls.Add(Me.St_accountTextBox)
        Me.Panel3.Controls.Add(Me.account_num_tb)
        Me.Panel3.Controls.Add(Me.mandeh_hesab_tb_top)
        Me.Panel3.Controls.Add(Me.customer_lname_tb)
        Me.Panel3.Controls.Add(Me.customer_fnameTextBox10)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'St_accountTextBox
        '
        Me.St_accountTextBox.BackColor = System.Drawing.Color.Beige
        Me.St_accountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "st_account", True))
        resources.ApplyResources(Me.St_accountTextBox, "St_accountTextBox")
        Me.St_accountTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.St_accountTextBox.Name = "St_accountTextBox"
        Me.St_accountTextBox.ReadOnly = True
        Me.St_accountTextBox.TabStop = False
        '
        'account_num_tb
        '
        Me.account_num_tb.BackColor = System.Drawing.Color.Beige
        Me.account_num_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "num", True))
        resources.ApplyResources(Me.account_num_tb, "account_num_tb")
        Me.account_num_tb.ForeColor = System.Drawing.Color.Maroon
        Me.account_num_tb.Name = "account_num_tb"
        Me.account_num_tb.ReadOnly = True
        Me.account_num_tb.TabStop = False
        '
        'mandeh_hesab_tb_top
        '
        Me.mandeh_hesab_tb_top.BackColor = System.Drawing.Color.Beige
        Me.mandeh_hesab_tb_top.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "balance", True, System.Windows.Forms.DataSourceUpdateMode.Never, "0", "N0"))
        resources.ApplyResources(Me.mandeh_hesab_tb_top, "mandeh_hesab_tb_top")
        Me.mandeh_hesab_tb_top.ForeColor = System.Drawing.Color.Maroon
        Me.mandeh_hesab_tb_top.Name = "mandeh_hesab_tb_top"
        Me.mandeh_hesab_tb_top.ReadOnly = True
        Me.mandeh_hesab_tb_top.TabStop = False
        '
        'customer_lname_tb
        '
        Me.customer_lname_tb.BackColor = System.Drawing.Color.Beige
        Me.customer_lname_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "l_name", True))
        resources.ApplyResources(Me.customer_lname_tb, "customer_lname_tb")
        Me.customer_lname_tb.ForeColor = System.Drawing.Color.Maroon
        Me.customer_lname_tb.Name = "customer_lname_tb"
        Me.customer_lname_tb.ReadOnly = True
        Me.customer_lname_tb.TabStop = False
        '
        'customer_fnameTextBox10
        '
        Me.customer_fnameTextBox10.BackColor = System.Drawing.Color.Beige
        Me.customer_fnameTextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "f_name", True))
        resources.ApplyResources(Me.customer_fnameTextBox10, "customer_fnameTextBox10")
        Me.customer_fnameTextBox10.ForeColor = System.Drawing.Color.Maroon
        Me.customer_fnameTextBox10.Name = "customer_fnameTextBox10"
        Me.customer_fnameTextBox10.ReadOnly = True
        Me.customer_fnameTextBox10.TabStop = False
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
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
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.msg_Panel3)
        Me.Panel4.Controls.Add(Me.DataGridView2)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Image = My.Resources.Resources.Print
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.CheckBox3)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.date_textbox)
        Me.Panel6.Controls.Add(Me.MaskedTextBox1)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label40)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'date_textbox
        '
        Me.date_textbox.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.date_textbox, "date_textbox")
        Me.date_textbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.date_textbox.Name = "date_textbox"
        Me.date_textbox.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.MaskedTextBox1, "MaskedTextBox1")
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.CheckBox2)
        Me.Panel5.Controls.Add(Me.rb_all)
        Me.Panel5.Controls.Add(Me.rb_pre_month)
        Me.Panel5.Controls.Add(Me.rb_pre_week)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'rb_all
        '
        resources.ApplyResources(Me.rb_all, "rb_all")
        Me.rb_all.Checked = True
        Me.rb_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_all.Name = "rb_all"
        Me.rb_all.TabStop = True
        Me.rb_all.UseVisualStyleBackColor = True
        '
        'rb_pre_month
        '
        resources.ApplyResources(Me.rb_pre_month, "rb_pre_month")
        Me.rb_pre_month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_pre_month.Name = "rb_pre_month"
        Me.rb_pre_month.UseVisualStyleBackColor = True
        '
        'rb_pre_week
        '
        resources.ApplyResources(Me.rb_pre_week, "rb_pre_week")
        Me.rb_pre_week.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_pre_week.Name = "rb_pre_week"
        Me.rb_pre_week.UseVisualStyleBackColor = True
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
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'reps
        '
        resources.ApplyResources(Me.reps, "reps")
        Me.reps.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.گزارشکارکردحسابمشتریToolStripMenuItem, Me.گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem, Me.لیستواریزوبرداشتهاینقدیToolStripMenuItem, Me.ToolStripSeparator1, Me.لیستچکهایدریافتیازمشتریToolStripMenuItem, Me.لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem, Me.ToolStripSeparator2})
        Me.reps.Name = "ContextMenuStrip1"
        '
        'گزارشکارکردحسابمشتریToolStripMenuItem
        '
        Me.گزارشکارکردحسابمشتریToolStripMenuItem.Name = "گزارشکارکردحسابمشتریToolStripMenuItem"
        resources.ApplyResources(Me.گزارشکارکردحسابمشتریToolStripMenuItem, "گزارشکارکردحسابمشتریToolStripMenuItem")
        Me.گزارشکارکردحسابمشتریToolStripMenuItem.Tag = "1"
        '
        'گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem
        '
        resources.ApplyResources(Me.گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem, "گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem")
        Me.گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem.Name = "گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem"
        Me.گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem.Tag = "15"
        '
        'لیستواریزوبرداشتهاینقدیToolStripMenuItem
        '
        Me.لیستواریزوبرداشتهاینقدیToolStripMenuItem.Name = "لیستواریزوبرداشتهاینقدیToolStripMenuItem"
        resources.ApplyResources(Me.لیستواریزوبرداشتهاینقدیToolStripMenuItem, "لیستواریزوبرداشتهاینقدیToolStripMenuItem")
        Me.لیستواریزوبرداشتهاینقدیToolStripMenuItem.Tag = "1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'لیستچکهایدریافتیازمشتریToolStripMenuItem
        '
        resources.ApplyResources(Me.لیستچکهایدریافتیازمشتریToolStripMenuItem, "لیستچکهایدریافتیازمشتریToolStripMenuItem")
        Me.لیستچکهایدریافتیازمشتریToolStripMenuItem.Name = "لیستچکهایدریافتیازمشتریToolStripMenuItem"
        Me.لیستچکهایدریافتیازمشتریToolStripMenuItem.Tag = "23"
        '
        'لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem
        '
        resources.ApplyResources(Me.لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem, "لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem")
        Me.لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem.Name = "لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem"
        Me.لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem.Tag = "24"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'GhcustomerBindingSource
        '
        Me.GhcustomerBindingSource.DataMember = "gh_customer"
        Me.GhcustomerBindingSource.DataSource = Me.Cyvoro
        '
        'Customer_listTableAdapter
        '
        Me.Customer_listTableAdapter.ClearBeforeFill = True
        '
        'Gh_customerTableAdapter
        '
        Me.Gh_customerTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'customer_karkard_rep
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.msg_Panel4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "customer_karkard_rep"
        Me.ShowIcon = False
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Customer_listBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msg_Panel4.ResumeLayout(False)
        Me.msg_Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.msg_Panel3.ResumeLayout(False)
        Me.msg_Panel3.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.reps.ResumeLayout(False)
        CType(Me.GhcustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Tedad_roz_darkhastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_darkhastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_rezervTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents statusTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents mandeh_hesab_tb_side As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents F_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents St_accountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents account_num_tb As System.Windows.Forms.TextBox
    Friend WithEvents mandeh_hesab_tb_top As System.Windows.Forms.TextBox
    Friend WithEvents customer_lname_tb As System.Windows.Forms.TextBox
    Friend WithEvents customer_fnameTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents msg_Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Customer_listTableAdapter As zaltatra.cyvoroTableAdapters.customer_listTableAdapter
    Friend WithEvents Customer_listBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GhcustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gh_customerTableAdapter As zaltatra.cyvoroTableAdapters.gh_customerTableAdapter
    Friend WithEvents msg_Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents reps As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents گزارشکارکردحسابمشتریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستواریزوبرداشتهاینقدیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents لیستچکهایدریافتیازمشتریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستچکهایپرداختیخودمانبهمشتریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents date_textbox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents rb_all As System.Windows.Forms.RadioButton
    Friend WithEvents rb_pre_month As System.Windows.Forms.RadioButton
    Friend WithEvents rb_pre_week As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents گزارشکارکردحسابمشتریبااطلاعاتبیشترToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Private WithEvents StiReport1 As Stimulsoft.Report.StiReport
    Friend WithEvents num_TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents auto_change_pic_cb As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
