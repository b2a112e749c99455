<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_type_form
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
        Dim NumLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim F_nameLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vam_type_form))
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.Vam_typeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro
        Me.Naqd_mablaqLabel = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.dirkard_tb = New C1.Win.C1Input.C1TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.karmozd_darsad_tb = New C1.Win.C1Input.C1TextBox
        Me.desc = New System.Windows.Forms.TextBox
        Me.sandoq_name = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.m_3_6_1_3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.m_3_6_1_2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.m_3_6_1_1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.save_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cancel_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.print_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.Vam_typeTableAdapter = New zaltatra.cyvoroTableAdapters.vam_typeTableAdapter
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        NumLabel = New System.Windows.Forms.Label
        F_nameLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        DescLabel = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        CType(Me.Vam_typeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.dirkard_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.karmozd_darsad_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.BackColor = System.Drawing.Color.Transparent
        NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        NumLabel.Location = New System.Drawing.Point(408, 10)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(58, 14)
        NumLabel.TabIndex = 568
        NumLabel.Text = "کدنوع وام:"
        '
        'F_nameLabel
        '
        F_nameLabel.AutoSize = True
        F_nameLabel.BackColor = System.Drawing.Color.Transparent
        F_nameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        F_nameLabel.Location = New System.Drawing.Point(408, 38)
        F_nameLabel.Name = "F_nameLabel"
        F_nameLabel.Size = New System.Drawing.Size(45, 14)
        F_nameLabel.TabIndex = 570
        F_nameLabel.Text = "نوع وام:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(620, 75)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(45, 14)
        Label2.TabIndex = 572
        Label2.Text = "نوع وام:"
        '
        'DescLabel
        '
        DescLabel.AutoSize = True
        DescLabel.BackColor = System.Drawing.Color.Transparent
        DescLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DescLabel.Location = New System.Drawing.Point(408, 127)
        DescLabel.Name = "DescLabel"
        DescLabel.Size = New System.Drawing.Size(54, 14)
        DescLabel.TabIndex = 583
        DescLabel.Text = "توضیحات:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label10.ForeColor = System.Drawing.Color.Maroon
        Label10.Location = New System.Drawing.Point(169, 38)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(14, 14)
        Label10.TabIndex = 670
        Label10.Text = "*"
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_typeBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(319, 6)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(85, 23)
        Me.NumTextBox.TabIndex = 0
        Me.NumTextBox.TabStop = False
        '
        'Vam_typeBindingSource
        '
        Me.Vam_typeBindingSource.DataMember = "vam_type"
        Me.Vam_typeBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Naqd_mablaqLabel
        '
        Me.Naqd_mablaqLabel.AutoSize = True
        Me.Naqd_mablaqLabel.BackColor = System.Drawing.Color.Transparent
        Me.Naqd_mablaqLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Naqd_mablaqLabel.Location = New System.Drawing.Point(408, 69)
        Me.Naqd_mablaqLabel.Name = "Naqd_mablaqLabel"
        Me.Naqd_mablaqLabel.Size = New System.Drawing.Size(72, 14)
        Me.Naqd_mablaqLabel.TabIndex = 588
        Me.Naqd_mablaqLabel.Text = "درصد کارمزد:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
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
        Me.DataGridView1.Location = New System.Drawing.Point(6, 224)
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
        Me.DataGridView1.Size = New System.Drawing.Size(498, 200)
        Me.DataGridView1.TabIndex = 2
        Me.DataGridView1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Label10)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.dirkard_tb)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.karmozd_darsad_tb)
        Me.Panel3.Controls.Add(Me.desc)
        Me.Panel3.Controls.Add(Me.sandoq_name)
        Me.Panel3.Controls.Add(F_nameLabel)
        Me.Panel3.Controls.Add(Me.Naqd_mablaqLabel)
        Me.Panel3.Controls.Add(DescLabel)
        Me.Panel3.Controls.Add(NumLabel)
        Me.Panel3.Controls.Add(Me.NumTextBox)
        Me.Panel3.Location = New System.Drawing.Point(6, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(498, 191)
        Me.Panel3.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(152, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 14)
        Me.Label3.TabIndex = 593
        Me.Label3.Text = "درصد"
        '
        'dirkard_tb
        '
        Me.dirkard_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Vam_typeBindingSource, "dirkard_mablaq", True))
        Me.dirkard_tb.DataType = GetType(Double)
        Me.dirkard_tb.DisableOnNoData = False
        Me.dirkard_tb.DisplayFormat.CustomFormat = "c0"
        Me.dirkard_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.dirkard_tb.EditFormat.CustomFormat = "c0"
        Me.dirkard_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.dirkard_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dirkard_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.dirkard_tb.Location = New System.Drawing.Point(189, 95)
        Me.dirkard_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.dirkard_tb.Name = "dirkard_tb"
        Me.dirkard_tb.NullText = "0"
        Me.dirkard_tb.Size = New System.Drawing.Size(215, 23)
        Me.dirkard_tb.TabIndex = 2
        Me.dirkard_tb.Tag = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(408, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 14)
        Me.Label1.TabIndex = 590
        Me.Label1.Text = "دیرکرد روزانه:"
        '
        'karmozd_darsad_tb
        '
        Me.karmozd_darsad_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Vam_typeBindingSource, "karmozd_percent", True))
        Me.karmozd_darsad_tb.DataType = GetType(Double)
        Me.karmozd_darsad_tb.DisableOnNoData = False
        Me.karmozd_darsad_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.karmozd_darsad_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.karmozd_darsad_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.karmozd_darsad_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.karmozd_darsad_tb.Location = New System.Drawing.Point(189, 65)
        Me.karmozd_darsad_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.karmozd_darsad_tb.Name = "karmozd_darsad_tb"
        Me.karmozd_darsad_tb.NullText = "0"
        Me.karmozd_darsad_tb.Size = New System.Drawing.Size(215, 23)
        Me.karmozd_darsad_tb.TabIndex = 1
        Me.karmozd_darsad_tb.Tag = Nothing
        '
        'desc
        '
        Me.desc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_typeBindingSource, "descc", True))
        Me.desc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.desc.Location = New System.Drawing.Point(23, 125)
        Me.desc.MaxLength = 250
        Me.desc.Name = "desc"
        Me.desc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.desc.Size = New System.Drawing.Size(381, 22)
        Me.desc.TabIndex = 3
        '
        'sandoq_name
        '
        Me.sandoq_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_typeBindingSource, "vam_name", True))
        Me.sandoq_name.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_name.Location = New System.Drawing.Point(189, 35)
        Me.sandoq_name.Name = "sandoq_name"
        Me.sandoq_name.Size = New System.Drawing.Size(215, 22)
        Me.sandoq_name.TabIndex = 0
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.m_3_6_1_3, Me.ToolStripSeparator1, Me.m_3_6_1_2, Me.ToolStripSeparator2, Me.m_3_6_1_1, Me.ToolStripSeparator9, Me.save_button, Me.ToolStripSeparator3, Me.cancel_button, Me.ToolStripSeparator4, Me.print_button, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(509, 34)
        Me.BindingNavigator1.TabIndex = 4
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'm_3_6_1_3
        '
        Me.m_3_6_1_3.Image = CType(resources.GetObject("m_3_6_1_3.Image"), System.Drawing.Image)
        Me.m_3_6_1_3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_3_6_1_3.Name = "m_3_6_1_3"
        Me.m_3_6_1_3.Size = New System.Drawing.Size(79, 31)
        Me.m_3_6_1_3.Text = "وام جدید F2"
        Me.m_3_6_1_3.ToolTipText = "ثبت اطلاعات جدید"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'm_3_6_1_2
        '
        Me.m_3_6_1_2.Image = CType(resources.GetObject("m_3_6_1_2.Image"), System.Drawing.Image)
        Me.m_3_6_1_2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_3_6_1_2.Name = "m_3_6_1_2"
        Me.m_3_6_1_2.Size = New System.Drawing.Size(69, 31)
        Me.m_3_6_1_2.Text = "اصلاح F3"
        Me.m_3_6_1_2.ToolTipText = "اصلاح اطلاعات سند انتخاب شده"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'm_3_6_1_1
        '
        Me.m_3_6_1_1.Image = CType(resources.GetObject("m_3_6_1_1.Image"), System.Drawing.Image)
        Me.m_3_6_1_1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_3_6_1_1.Name = "m_3_6_1_1"
        Me.m_3_6_1_1.Size = New System.Drawing.Size(63, 31)
        Me.m_3_6_1_1.Text = "حذف F4"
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
        Me.print_button.Size = New System.Drawing.Size(89, 31)
        Me.print_button.Text = "چاپ لیست F7"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 34)
        '
        'Vam_typeTableAdapter
        '
        Me.Vam_typeTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(549, 72)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(67, 22)
        Me.TextBox1.TabIndex = 571
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(433, 194)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 28)
        Me.Button8.TabIndex = 836
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'vam_type_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(509, 436)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "vam_type_form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف نوع وام و کارمزد و دیرکرد"
        CType(Me.Vam_typeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dirkard_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.karmozd_darsad_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Naqd_mablaqLabel As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents desc As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_name As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_6_1_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_6_1_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_6_1_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents print_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents karmozd_darsad_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dirkard_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Vam_typeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vam_typeTableAdapter As zaltatra.cyvoroTableAdapters.vam_typeTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
