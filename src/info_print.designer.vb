<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info_print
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
        Dim System_timeLabel As System.Windows.Forms.Label
        Dim Operator_numLabel As System.Windows.Forms.Label
        Dim System_dateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim G_addLabel As System.Windows.Forms.Label
        Dim G_telLabel As System.Windows.Forms.Label
        Dim GirandehLabel As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Check_dateLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim Dar_vagheLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(info_print))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label3 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim NumLabel As System.Windows.Forms.Label
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro2 = New zaltatra.cyvoro2()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.SimpleButton2 = New System.Windows.Forms.Button()
        Me.SimpleButton3 = New System.Windows.Forms.Button()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.print_button = New System.Windows.Forms.Button()
        Me.search_button = New System.Windows.Forms.Button()
        Me.delete_butt = New System.Windows.Forms.Button()
        Me.edit_butt = New System.Windows.Forms.Button()
        Me.save_butt = New System.Windows.Forms.Button()
        Me.cancel_butt = New System.Windows.Forms.Button()
        Me.new_butt = New System.Windows.Forms.Button()
        Me.Bank_codeTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.main_panel = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New C1.Win.C1Input.C1TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.bank_name_tb = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.girandeh_add = New System.Windows.Forms.TextBox()
        Me.girandeh_tel = New System.Windows.Forms.TextBox()
        Me.girandeh_name = New System.Windows.Forms.TextBox()
        Me.Dar_vagheTextBox = New System.Windows.Forms.TextBox()
        Me.date_box = New System.Windows.Forms.MaskedTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SimpleButton1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.InfoTableAdapter = New zaltatra.cyvoro2TableAdapters.infoTableAdapter()
        Me.BankinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bank_infoTableAdapter = New zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DarvagheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        System_timeLabel = New System.Windows.Forms.Label()
        Operator_numLabel = New System.Windows.Forms.Label()
        System_dateLabel = New System.Windows.Forms.Label()
        NumLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        G_addLabel = New System.Windows.Forms.Label()
        G_telLabel = New System.Windows.Forms.Label()
        GirandehLabel = New System.Windows.Forms.Label()
        DescLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Check_dateLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        Dar_vagheLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.main_panel.SuspendLayout()
        CType(Me.PriceTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BankinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'System_timeLabel
        '
        System_timeLabel.AutoSize = True
        System_timeLabel.Location = New System.Drawing.Point(95, 6)
        System_timeLabel.Name = "Label7"
        System_timeLabel.Size = New System.Drawing.Size(31, 13)
        System_timeLabel.TabIndex = 365
        System_timeLabel.Text = "زمان:"
        '
        'Operator_numLabel
        '
        Operator_numLabel.AutoSize = True
        Operator_numLabel.Location = New System.Drawing.Point(309, 2)
        Operator_numLabel.Name = "Label5"
        Operator_numLabel.Size = New System.Drawing.Size(32, 13)
        Operator_numLabel.TabIndex = 363
        Operator_numLabel.Text = "تاریخ:"
        '
        'System_dateLabel
        '
        System_dateLabel.AutoSize = True
        System_dateLabel.Location = New System.Drawing.Point(561, 2)
        System_dateLabel.Name = "Label6"
        System_dateLabel.Size = New System.Drawing.Size(47, 13)
        System_dateLabel.TabIndex = 361
        System_dateLabel.Text = "نام کاربر:"
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        NumLabel.Location = New System.Drawing.Point(822, 90)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(35, 14)
        NumLabel.TabIndex = 617
        NumLabel.Text = "ردیف:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label3.Location = New System.Drawing.Point(822, 118)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(50, 14)
        Label3.TabIndex = 643
        Label3.Text = "کد بانک:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label1.Location = New System.Drawing.Point(465, 94)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(42, 14)
        Label1.TabIndex = 638
        Label1.Text = "بحروف:"
        '
        'G_addLabel
        '
        G_addLabel.AutoSize = True
        G_addLabel.BackColor = System.Drawing.Color.Transparent
        G_addLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        G_addLabel.Location = New System.Drawing.Point(462, 200)
        G_addLabel.Name = "G_addLabel"
        G_addLabel.Size = New System.Drawing.Size(74, 14)
        G_addLabel.TabIndex = 637
        G_addLabel.Text = "آدرس گیرنده:"
        '
        'G_telLabel
        '
        G_telLabel.AutoSize = True
        G_telLabel.BackColor = System.Drawing.Color.Transparent
        G_telLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        G_telLabel.Location = New System.Drawing.Point(462, 174)
        G_telLabel.Name = "G_telLabel"
        G_telLabel.Size = New System.Drawing.Size(68, 14)
        G_telLabel.TabIndex = 636
        G_telLabel.Text = "تلفن گیرنده:"
        '
        'GirandehLabel
        '
        GirandehLabel.AutoSize = True
        GirandehLabel.BackColor = System.Drawing.Color.Transparent
        GirandehLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        GirandehLabel.Location = New System.Drawing.Point(462, 146)
        GirandehLabel.Name = "GirandehLabel"
        GirandehLabel.Size = New System.Drawing.Size(60, 14)
        GirandehLabel.TabIndex = 635
        GirandehLabel.Text = "نام گیرنده:"
        '
        'DescLabel
        '
        DescLabel.AutoSize = True
        DescLabel.BackColor = System.Drawing.Color.Transparent
        DescLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DescLabel.Location = New System.Drawing.Point(465, 228)
        DescLabel.Name = "DescLabel"
        DescLabel.Size = New System.Drawing.Size(80, 14)
        DescLabel.TabIndex = 634
        DescLabel.Text = "توضیحات/بابت:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(462, 12)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(35, 14)
        Label2.TabIndex = 632
        Label2.Text = "ردیف:"
        '
        'Check_dateLabel
        '
        Check_dateLabel.AutoSize = True
        Check_dateLabel.BackColor = System.Drawing.Color.Transparent
        Check_dateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Check_dateLabel.Location = New System.Drawing.Point(462, 40)
        Check_dateLabel.Name = "Check_dateLabel"
        Check_dateLabel.Size = New System.Drawing.Size(57, 14)
        Check_dateLabel.TabIndex = 630
        Check_dateLabel.Text = "تاریخ چک:"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.BackColor = System.Drawing.Color.Transparent
        PriceLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        PriceLabel.Location = New System.Drawing.Point(462, 67)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(85, 14)
        PriceLabel.TabIndex = 631
        PriceLabel.Text = "مبلغ چک(ریال):"
        '
        'Dar_vagheLabel
        '
        Dar_vagheLabel.AutoSize = True
        Dar_vagheLabel.BackColor = System.Drawing.Color.Transparent
        Dar_vagheLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Dar_vagheLabel.Location = New System.Drawing.Point(462, 120)
        Dar_vagheLabel.Name = "Dar_vagheLabel"
        Dar_vagheLabel.Size = New System.Drawing.Size(45, 14)
        Dar_vagheLabel.TabIndex = 629
        Dar_vagheLabel.Text = "در وجه:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label11.Location = New System.Drawing.Point(465, 285)
        Label11.Name = "Label10"
        Label11.Size = New System.Drawing.Size(68, 14)
        Label11.TabIndex = 652
        Label11.Text = "شماره چک:"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "current_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(17, 1)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(72, 23)
        Me.System_timeLabel1.TabIndex = 453
        '
        'InfoBindingSource
        '
        Me.InfoBindingSource.DataMember = "info"
        Me.InfoBindingSource.DataSource = Me.Cyvoro2
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "current_user", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Location = New System.Drawing.Point(458, 1)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(97, 23)
        Me.Operator_numLabel1.TabIndex = 447
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "current_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(178, 2)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(125, 23)
        Me.System_dateLabel1.TabIndex = 451
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(93, 94)
        Me.ToolStripLabel1.Text = "جستجو بر اساس :"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(41, 94)
        Me.ToolStripLabel2.Text = "در وجه:"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 97)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 97)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(55, 94)
        Me.ToolStripLabel3.Text = "نام گیرنده:"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(75, 97)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 97)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(52, 94)
        Me.ToolStripLabel4.Text = "مبلغ چک:"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 97)
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(772, 87)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(44, 22)
        Me.NumTextBox.TabIndex = 618
        Me.NumTextBox.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SimpleButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(361, 482)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(346, 26)
        Me.SimpleButton2.TabIndex = 619
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Text = "F11 نمایش اطلاعات امروز"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SimpleButton3.Location = New System.Drawing.Point(5, 482)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(350, 26)
        Me.SimpleButton3.TabIndex = 620
        Me.SimpleButton3.TabStop = False
        Me.SimpleButton3.Text = "F12 نمایش کلیه اطلاعات"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Button2)
        Me.PanelControl1.Controls.Add(Me.print_button)
        Me.PanelControl1.Controls.Add(Me.search_button)
        Me.PanelControl1.Controls.Add(Me.delete_butt)
        Me.PanelControl1.Controls.Add(Me.edit_butt)
        Me.PanelControl1.Controls.Add(Me.save_butt)
        Me.PanelControl1.Controls.Add(Me.cancel_butt)
        Me.PanelControl1.Controls.Add(Me.new_butt)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(710, 43)
        Me.PanelControl1.TabIndex = 640
        '
        'print_button
        '
        Me.print_button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.print_button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.print_button.Image = My.Resources.Resources.PrintHS
        Me.print_button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.print_button.Location = New System.Drawing.Point(205, 5)
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(63, 28)
        Me.print_button.TabIndex = 655
        Me.print_button.TabStop = False
        Me.print_button.Text = "چاپ F7"
        Me.print_button.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.print_button.UseVisualStyleBackColor = False
        '
        'search_button
        '
        Me.search_button.BackColor = System.Drawing.Color.LightSteelBlue
        Me.search_button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.search_button.Image = My.Resources.Resources.GoLtrHS
        Me.search_button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.search_button.Location = New System.Drawing.Point(11, 6)
        Me.search_button.Name = "search_button"
        Me.search_button.Size = New System.Drawing.Size(80, 28)
        Me.search_button.TabIndex = 656
        Me.search_button.TabStop = False
        Me.search_button.Text = "جستجو F8"
        Me.search_button.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.search_button.UseVisualStyleBackColor = False
        '
        'delete_butt
        '
        Me.delete_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.delete_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.delete_butt.Image = CType(resources.GetObject("delete_butt.Image"), System.Drawing.Image)
        Me.delete_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.delete_butt.Location = New System.Drawing.Point(429, 5)
        Me.delete_butt.Name = "delete_butt"
        Me.delete_butt.Size = New System.Drawing.Size(89, 28)
        Me.delete_butt.TabIndex = 611
        Me.delete_butt.TabStop = False
        Me.delete_butt.Text = "F4 حذف چک "
        Me.delete_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.delete_butt.UseVisualStyleBackColor = False
        '
        'edit_butt
        '
        Me.edit_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.edit_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edit_butt.Image = CType(resources.GetObject("edit_butt.Image"), System.Drawing.Image)
        Me.edit_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.edit_butt.Location = New System.Drawing.Point(521, 5)
        Me.edit_butt.Name = "edit_butt"
        Me.edit_butt.Size = New System.Drawing.Size(93, 28)
        Me.edit_butt.TabIndex = 610
        Me.edit_butt.TabStop = False
        Me.edit_butt.Text = "F3 اصلاح چک"
        Me.edit_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.edit_butt.UseVisualStyleBackColor = False
        '
        'save_butt
        '
        Me.save_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.save_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.save_butt.Enabled = False
        Me.save_butt.Image = CType(resources.GetObject("save_butt.Image"), System.Drawing.Image)
        Me.save_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.save_butt.Location = New System.Drawing.Point(351, 5)
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(75, 28)
        Me.save_butt.TabIndex = 618
        Me.save_butt.TabStop = False
        Me.save_butt.Text = "F5 ذخیره "
        Me.save_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.save_butt.UseVisualStyleBackColor = False
        '
        'cancel_butt
        '
        Me.cancel_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cancel_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cancel_butt.Enabled = False
        Me.cancel_butt.Image = CType(resources.GetObject("cancel_butt.Image"), System.Drawing.Image)
        Me.cancel_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cancel_butt.Location = New System.Drawing.Point(271, 5)
        Me.cancel_butt.Name = "cancel_butt"
        Me.cancel_butt.Size = New System.Drawing.Size(77, 28)
        Me.cancel_butt.TabIndex = 619
        Me.cancel_butt.TabStop = False
        Me.cancel_butt.Text = "F6 انصراف"
        Me.cancel_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancel_butt.UseVisualStyleBackColor = False
        '
        'new_butt
        '
        Me.new_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.new_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.new_butt.Image = CType(resources.GetObject("new_butt.Image"), System.Drawing.Image)
        Me.new_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.new_butt.Location = New System.Drawing.Point(617, 5)
        Me.new_butt.Name = "new_butt"
        Me.new_butt.Size = New System.Drawing.Size(88, 28)
        Me.new_butt.TabIndex = 609
        Me.new_butt.TabStop = False
        Me.new_butt.Text = "F2 چک جدید"
        Me.new_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.new_butt.UseVisualStyleBackColor = False
        '
        'Bank_codeTextBox
        '
        Me.Bank_codeTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Bank_codeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "bank_code", True))
        Me.Bank_codeTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Bank_codeTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bank_codeTextBox.Location = New System.Drawing.Point(772, 115)
        Me.Bank_codeTextBox.Name = "Bank_codeTextBox"
        Me.Bank_codeTextBox.ReadOnly = True
        Me.Bank_codeTextBox.Size = New System.Drawing.Size(44, 22)
        Me.Bank_codeTextBox.TabIndex = 644
        Me.Bank_codeTextBox.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.CheckdateDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.DarvagheDataGridViewTextBoxColumn, Me.Column1})
        Me.DataGridView1.DataSource = Me.InfoBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(5, 355)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(701, 125)
        Me.DataGridView1.TabIndex = 647
        Me.DataGridView1.TabStop = False
        '
        'main_panel
        '
        Me.main_panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.main_panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.main_panel.Controls.Add(Me.Label4)
        Me.main_panel.Controls.Add(Me.TextBox2)
        Me.main_panel.Controls.Add(Me.PriceTextBox)
        Me.main_panel.Controls.Add(Me.TextBox7)
        Me.main_panel.Controls.Add(Me.bank_name_tb)
        Me.main_panel.Controls.Add(Me.TextBox5)
        Me.main_panel.Controls.Add(Me.girandeh_add)
        Me.main_panel.Controls.Add(Me.girandeh_tel)
        Me.main_panel.Controls.Add(Me.girandeh_name)
        Me.main_panel.Controls.Add(Me.Dar_vagheTextBox)
        Me.main_panel.Controls.Add(Me.date_box)
        Me.main_panel.Controls.Add(Me.Button1)
        Me.main_panel.Controls.Add(Label11)
        Me.main_panel.Controls.Add(Label1)
        Me.main_panel.Controls.Add(Me.SimpleButton1)
        Me.main_panel.Controls.Add(G_addLabel)
        Me.main_panel.Controls.Add(G_telLabel)
        Me.main_panel.Controls.Add(GirandehLabel)
        Me.main_panel.Controls.Add(DescLabel)
        Me.main_panel.Controls.Add(Me.TextBox1)
        Me.main_panel.Controls.Add(Label2)
        Me.main_panel.Controls.Add(Check_dateLabel)
        Me.main_panel.Controls.Add(PriceLabel)
        Me.main_panel.Controls.Add(Dar_vagheLabel)
        Me.main_panel.Enabled = False
        Me.main_panel.Location = New System.Drawing.Point(5, 46)
        Me.main_panel.Name = "main_panel"
        Me.main_panel.Size = New System.Drawing.Size(702, 311)
        Me.main_panel.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(553, 260)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 655
        Me.Label4.Text = "ویژگی نسخه 5"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(84, 92)
        Me.TextBox2.MaxLength = 250
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(372, 21)
        Me.TextBox2.TabIndex = 654
        Me.TextBox2.TabStop = False
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InfoBindingSource, "price", True))
        Me.PriceTextBox.DataType = GetType(Double)
        Me.PriceTextBox.DisableOnNoData = False
        Me.PriceTextBox.DisplayFormat.CustomFormat = "c0"
        Me.PriceTextBox.DisplayFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.FormatType Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
            Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
            Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
            Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.PriceTextBox.EditFormat.CustomFormat = "c0"
        Me.PriceTextBox.EditFormat.Inherit = CType(((((C1.Win.C1Input.FormatInfoInheritFlags.FormatType Or C1.Win.C1Input.FormatInfoInheritFlags.NullText) _
            Or C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull) _
            Or C1.Win.C1Input.FormatInfoInheritFlags.TrimStart) _
            Or C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.PriceTextBox.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.PriceTextBox.Location = New System.Drawing.Point(310, 67)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.NullText = "0"
        Me.PriceTextBox.Size = New System.Drawing.Size(146, 21)
        Me.PriceTextBox.TabIndex = 1
        Me.PriceTextBox.Tag = Nothing
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "cheq_num", True))
        Me.TextBox7.Location = New System.Drawing.Point(84, 281)
        Me.TextBox7.MaxLength = 250
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(372, 21)
        Me.TextBox7.TabIndex = 8
        '
        'bank_name_tb
        '
        Me.bank_name_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "bank_name", True))
        Me.bank_name_tb.Location = New System.Drawing.Point(84, 254)
        Me.bank_name_tb.MaxLength = 250
        Me.bank_name_tb.Name = "bank_name_tb"
        Me.bank_name_tb.Size = New System.Drawing.Size(372, 21)
        Me.bank_name_tb.TabIndex = 7
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "desc", True))
        Me.TextBox5.Location = New System.Drawing.Point(84, 226)
        Me.TextBox5.MaxLength = 250
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(372, 21)
        Me.TextBox5.TabIndex = 6
        '
        'girandeh_add
        '
        Me.girandeh_add.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "g_add", True))
        Me.girandeh_add.Location = New System.Drawing.Point(84, 200)
        Me.girandeh_add.MaxLength = 250
        Me.girandeh_add.Name = "girandeh_add"
        Me.girandeh_add.Size = New System.Drawing.Size(372, 21)
        Me.girandeh_add.TabIndex = 5
        '
        'girandeh_tel
        '
        Me.girandeh_tel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "g_tel", True))
        Me.girandeh_tel.Location = New System.Drawing.Point(84, 174)
        Me.girandeh_tel.MaxLength = 250
        Me.girandeh_tel.Name = "girandeh_tel"
        Me.girandeh_tel.Size = New System.Drawing.Size(372, 21)
        Me.girandeh_tel.TabIndex = 4
        '
        'girandeh_name
        '
        Me.girandeh_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "girandeh", True))
        Me.girandeh_name.Location = New System.Drawing.Point(84, 146)
        Me.girandeh_name.MaxLength = 250
        Me.girandeh_name.Name = "girandeh_name"
        Me.girandeh_name.Size = New System.Drawing.Size(372, 21)
        Me.girandeh_name.TabIndex = 3
        '
        'Dar_vagheTextBox
        '
        Me.Dar_vagheTextBox.AutoCompleteCustomSource.AddRange(New String() {"آقای", "اقای", "خانم", "سرکار خانم", "جناب آقای", "حاج آقا", "حاج آقای", "حاجی", "حامل", "شرکت", "جناب", "سید", "هادی", "علی", "مهدی", "رسول", "تقی", "نقی", "قاسم", "رضا", "محمود", "محمد", "کاظم", "علیرضا", "محمد حسین", "محمد جواد", "مسعود", "زهراء", "نرگس", "فاطمه", "شکیلا", "زهره", "نسترن", "معصومه", "نرجس", "یاسمن", "گلبهار", "گلی", "کتایون", "حسین", "حسن", "محسن", "موسی", "عیسی", "اباذر", "مسلم", "غلام", "غلامحسین"})
        Me.Dar_vagheTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Dar_vagheTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Dar_vagheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "dar_vaghe", True))
        Me.Dar_vagheTextBox.Location = New System.Drawing.Point(84, 118)
        Me.Dar_vagheTextBox.MaxLength = 250
        Me.Dar_vagheTextBox.Name = "Dar_vagheTextBox"
        Me.Dar_vagheTextBox.Size = New System.Drawing.Size(372, 21)
        Me.Dar_vagheTextBox.TabIndex = 2
        '
        'date_box
        '
        Me.date_box.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "check_date", True))
        Me.date_box.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.date_box.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.date_box.Location = New System.Drawing.Point(310, 40)
        Me.date_box.Mask = "0000/99/99"
        Me.date_box.Name = "date_box"
        Me.date_box.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.date_box.Size = New System.Drawing.Size(146, 23)
        Me.date_box.TabIndex = 0
        Me.date_box.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(466, 252)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 28)
        Me.Button1.TabIndex = 653
        Me.Button1.TabStop = False
        Me.Button1.Text = " نام بانک:  F9"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(4, 6)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(68, 28)
        Me.SimpleButton1.TabIndex = 616
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "F1 راهنما"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "num", True))
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(406, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(50, 22)
        Me.TextBox1.TabIndex = 633
        Me.TextBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.System_timeLabel1)
        Me.Panel1.Controls.Add(System_timeLabel)
        Me.Panel1.Controls.Add(Me.Operator_numLabel1)
        Me.Panel1.Controls.Add(System_dateLabel)
        Me.Panel1.Controls.Add(Operator_numLabel)
        Me.Panel1.Controls.Add(Me.System_dateLabel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 514)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(710, 26)
        Me.Panel1.TabIndex = 652
        '
        'InfoTableAdapter
        '
        Me.InfoTableAdapter.ClearBeforeFill = True
        '
        'BankinfoBindingSource
        '
        Me.BankinfoBindingSource.DataMember = "bank_info"
        Me.BankinfoBindingSource.DataSource = Me.Cyvoro2
        '
        'Bank_infoTableAdapter
        '
        Me.Bank_infoTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = My.Resources.Resources.gear_32
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(108, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 28)
        Me.Button2.TabIndex = 658
        Me.Button2.TabStop = False
        Me.Button2.Text = "تنظیمات چک"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "ردیف"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.Width = 75
        '
        'CheckdateDataGridViewTextBoxColumn
        '
        Me.CheckdateDataGridViewTextBoxColumn.DataPropertyName = "check_date"
        Me.CheckdateDataGridViewTextBoxColumn.HeaderText = "تاریخ چک"
        Me.CheckdateDataGridViewTextBoxColumn.Name = "CheckdateDataGridViewTextBoxColumn"
        Me.CheckdateDataGridViewTextBoxColumn.Width = 85
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "price"
        DataGridViewCellStyle3.Format = "C0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.PriceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "مبلغ چک"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.Width = 130
        '
        'DarvagheDataGridViewTextBoxColumn
        '
        Me.DarvagheDataGridViewTextBoxColumn.DataPropertyName = "dar_vaghe"
        Me.DarvagheDataGridViewTextBoxColumn.HeaderText = "در وجه"
        Me.DarvagheDataGridViewTextBoxColumn.Name = "DarvagheDataGridViewTextBoxColumn"
        Me.DarvagheDataGridViewTextBoxColumn.Width = 250
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "cheq_num"
        Me.Column1.HeaderText = "شماره چک"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'info_print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(710, 540)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Bank_codeTextBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(Me.main_panel)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "info_print"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " چاپ  روی چک"
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.main_panel.ResumeLayout(False)
        Me.main_panel.PerformLayout()
        CType(Me.PriceTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BankinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents InfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoro2TableAdapters.infoTableAdapter
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents delete_butt As System.Windows.Forms.Button
    Friend WithEvents new_butt As System.Windows.Forms.Button
    Friend WithEvents edit_butt As System.Windows.Forms.Button
    Friend WithEvents SimpleButton1 As System.Windows.Forms.Button
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton2 As System.Windows.Forms.Button
    Friend WithEvents SimpleButton3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents save_butt As System.Windows.Forms.Button
    Friend WithEvents cancel_butt As System.Windows.Forms.Button
    Friend WithEvents main_panel As System.Windows.Forms.Panel
    Friend WithEvents Bank_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BankinfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bank_infoTableAdapter As zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents date_box As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Dar_vagheTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents girandeh_add As System.Windows.Forms.TextBox
    Friend WithEvents girandeh_tel As System.Windows.Forms.TextBox
    Friend WithEvents girandeh_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents bank_name_tb As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As C1.Win.C1Input.C1TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents print_button As System.Windows.Forms.Button
    Friend WithEvents search_button As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DarvagheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
