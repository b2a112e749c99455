<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class finc_year_reg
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
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(finc_year_reg))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.Finc_year_listBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.desc = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumLabel = New System.Windows.Forms.Label()
        Me.register_date_tb = New System.Windows.Forms.MaskedTextBox()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.new_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.edit_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.delete_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cancel_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.print_button = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Finc_year_listTableAdapter = New zaltatra.cyvoroTableAdapters.finc_year_listTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        DescLabel = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Finc_year_listBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(250, 5)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(32, 13)
        Label7.TabIndex = 624
        Label7.Text = "تاریخ:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(72, 4)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(31, 13)
        Label8.TabIndex = 625
        Label8.Text = "زمان:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label30.Location = New System.Drawing.Point(502, 5)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(47, 13)
        Label30.TabIndex = 361
        Label30.Text = "نام کاربر:"
        '
        'DescLabel
        '
        DescLabel.AutoSize = True
        DescLabel.BackColor = System.Drawing.Color.Transparent
        DescLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DescLabel.Location = New System.Drawing.Point(395, 157)
        DescLabel.Name = "DescLabel"
        DescLabel.Size = New System.Drawing.Size(54, 14)
        DescLabel.TabIndex = 621
        DescLabel.Text = "توضیحات:"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(580, 435)
        Me.Panel3.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.System_dateLabel1)
        Me.Panel1.Controls.Add(Me.Operator_numLabel1)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Me.System_timeLabel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 407)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(580, 28)
        Me.Panel1.TabIndex = 4
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "sys_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(124, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(120, 23)
        Me.System_dateLabel1.TabIndex = 626
        Me.System_dateLabel1.Text = "-"
        '
        'Finc_year_listBindingSource
        '
        Me.Finc_year_listBindingSource.DataMember = "finc_year_list"
        Me.Finc_year_listBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Location = New System.Drawing.Point(330, 5)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(171, 25)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "sys_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(2, 5)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(64, 23)
        Me.System_timeLabel1.TabIndex = 627
        Me.System_timeLabel1.Text = "-"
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
        Me.DataGridView1.Location = New System.Drawing.Point(7, 251)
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
        Me.DataGridView1.Size = New System.Drawing.Size(567, 148)
        Me.DataGridView1.TabIndex = 3
        Me.DataGridView1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.MaskedTextBox2)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.MaskedTextBox1)
        Me.Panel4.Controls.Add(Me.NumericUpDown1)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.desc)
        Me.Panel4.Controls.Add(DescLabel)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.NumLabel)
        Me.Panel4.Controls.Add(Me.register_date_tb)
        Me.Panel4.Controls.Add(Me.NumTextBox)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(7, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(567, 216)
        Me.Panel4.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(395, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(95, 14)
        Me.Label3.TabIndex = 630
        Me.Label3.Text = "عنوان سال مالی:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(395, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(118, 14)
        Me.Label2.TabIndex = 628
        Me.Label2.Text = "تاریخ ایجاد سال مالی:"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "create_date", True))
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaskedTextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox2.Location = New System.Drawing.Point(239, 42)
        Me.MaskedTextBox2.Mask = "0000/99/99"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MaskedTextBox2.Size = New System.Drawing.Size(150, 22)
        Me.MaskedTextBox2.TabIndex = 0
        Me.MaskedTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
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
        Me.Button1.Location = New System.Drawing.Point(191, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 22)
        Me.Button1.TabIndex = 626
        Me.Button1.TabStop = False
        Me.Button1.Text = "امروز"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(395, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(123, 14)
        Me.Label1.TabIndex = 625
        Me.Label1.Text = "تاریخ شروع سال مالی:"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "start_date", True))
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(239, 99)
        Me.MaskedTextBox1.Mask = "0000/99/99"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MaskedTextBox1.Size = New System.Drawing.Size(150, 22)
        Me.MaskedTextBox1.TabIndex = 2
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Finc_year_listBindingSource, "year_num", True))
        Me.NumericUpDown1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(239, 70)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1450, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1370, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(150, 23)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1390, 0, 0, 0})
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
        Me.Button4.Location = New System.Drawing.Point(191, 126)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 22)
        Me.Button4.TabIndex = 622
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'desc
        '
        Me.desc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "desc", True))
        Me.desc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.desc.Location = New System.Drawing.Point(12, 155)
        Me.desc.MaxLength = 250
        Me.desc.Multiline = True
        Me.desc.Name = "desc"
        Me.desc.Size = New System.Drawing.Size(377, 47)
        Me.desc.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(395, 129)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(116, 14)
        Me.Label12.TabIndex = 619
        Me.Label12.Text = "تاریخ پایان سال مالی:"
        '
        'NumLabel
        '
        Me.NumLabel.AutoSize = True
        Me.NumLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumLabel.Location = New System.Drawing.Point(395, 18)
        Me.NumLabel.Name = "NumLabel"
        Me.NumLabel.Size = New System.Drawing.Size(51, 14)
        Me.NumLabel.TabIndex = 613
        Me.NumLabel.Text = "کد سند:"
        '
        'register_date_tb
        '
        Me.register_date_tb.BackColor = System.Drawing.Color.White
        Me.register_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "end_date", True))
        Me.register_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.register_date_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.register_date_tb.Location = New System.Drawing.Point(239, 127)
        Me.register_date_tb.Mask = "0000/99/99"
        Me.register_date_tb.Name = "register_date_tb"
        Me.register_date_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.register_date_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.register_date_tb.Size = New System.Drawing.Size(150, 22)
        Me.register_date_tb.TabIndex = 3
        Me.register_date_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.register_date_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Finc_year_listBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(239, 14)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(150, 22)
        Me.NumTextBox.TabIndex = 84
        Me.NumTextBox.TabStop = False
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.CountItemFormat = "از {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.new_button, Me.ToolStripSeparator1, Me.edit_button, Me.ToolStripSeparator2, Me.delete_button, Me.ToolStripSeparator9, Me.save_button, Me.ToolStripSeparator3, Me.cancel_button, Me.ToolStripSeparator4, Me.print_button, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(580, 34)
        Me.BindingNavigator1.TabIndex = 0
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'new_button
        '
        Me.new_button.Image = CType(resources.GetObject("new_button.Image"), System.Drawing.Image)
        Me.new_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.new_button.Name = "new_button"
        Me.new_button.Size = New System.Drawing.Size(117, 31)
        Me.new_button.Text = "  سال مالی جدید F2"
        Me.new_button.ToolTipText = "ثبت اطلاعات جدید"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'edit_button
        '
        Me.edit_button.Image = CType(resources.GetObject("edit_button.Image"), System.Drawing.Image)
        Me.edit_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.edit_button.Name = "edit_button"
        Me.edit_button.Size = New System.Drawing.Size(69, 31)
        Me.edit_button.Text = "اصلاح F3"
        Me.edit_button.ToolTipText = "اصلاح اطلاعات سند انتخاب شده"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'delete_button
        '
        Me.delete_button.Image = CType(resources.GetObject("delete_button.Image"), System.Drawing.Image)
        Me.delete_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.delete_button.Name = "delete_button"
        Me.delete_button.Size = New System.Drawing.Size(63, 31)
        Me.delete_button.Text = "حذف F4"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 34)
        '
        'save_button
        '
        Me.save_button.Enabled = False
        Me.save_button.Image = CType(resources.GetObject("save_button.Image"), System.Drawing.Image)
        Me.save_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_button.Name = "save_button"
        Me.save_button.Size = New System.Drawing.Size(69, 31)
        Me.save_button.Text = "ذخیره F5"
        Me.save_button.ToolTipText = "ذخیره اطلاعات وارد شده در حافظه"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 34)
        '
        'cancel_button
        '
        Me.cancel_button.Enabled = False
        Me.cancel_button.Image = CType(resources.GetObject("cancel_button.Image"), System.Drawing.Image)
        Me.cancel_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.Size = New System.Drawing.Size(77, 31)
        Me.cancel_button.Text = "انصراف F6"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 34)
        '
        'print_button
        '
        Me.print_button.Image = CType(resources.GetObject("print_button.Image"), System.Drawing.Image)
        Me.print_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(119, 31)
        Me.print_button.Text = "چاپ لیست بانکها F7"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 34)
        '
        'Finc_year_listTableAdapter
        '
        Me.Finc_year_listTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(191, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 22)
        Me.Button2.TabIndex = 631
        Me.Button2.TabStop = False
        Me.Button2.Text = "امروز"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'finc_year_reg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(580, 435)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "finc_year_reg"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف سال مالی"
        Me.TopMost = True
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Finc_year_listBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MojoodiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents new_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents edit_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents delete_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents print_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents register_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents desc As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Finc_year_listBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Finc_year_listTableAdapter As zaltatra.cyvoroTableAdapters.finc_year_listTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
