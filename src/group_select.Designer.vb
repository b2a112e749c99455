<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class group_select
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
        Me.components = New System.ComponentModel.Container
        Dim NumLabel As System.Windows.Forms.Label
        Dim F_nameLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.CustomerlistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro
        Me.group_nameTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox111 = New System.Windows.Forms.ComboBox
        Me.GroupcountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.total_count_Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.mobileTextBox2 = New System.Windows.Forms.TextBox
        Me.f_nameTextBox3 = New System.Windows.Forms.TextBox
        Me.l_nameTextBox4 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.auto_searchCheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox222 = New System.Windows.Forms.CheckBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.none_acceptable_Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.acceptable_Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.is_selected = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.open_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.num = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.f_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.l_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.st_account_col = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mo_codeTextBox2 = New System.Windows.Forms.TextBox
        Me.Is_selectedLabel = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Customer_listTableAdapter = New zaltatra.cyvoroTableAdapters.customer_listTableAdapter
        Me.balacelb = New System.Windows.Forms.Label
        Me.status_Label = New System.Windows.Forms.Label
        Me.Group_countTableAdapter = New zaltatra.cyvoroTableAdapters.group_countTableAdapter
        NumLabel = New System.Windows.Forms.Label
        F_nameLabel = New System.Windows.Forms.Label
        CType(Me.CustomerlistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupcountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(864, 24)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(45, 13)
        NumLabel.TabIndex = 594
        NumLabel.Text = "کد گروه:"
        '
        'F_nameLabel
        '
        F_nameLabel.AutoSize = True
        F_nameLabel.Location = New System.Drawing.Point(864, 50)
        F_nameLabel.Name = "F_nameLabel"
        F_nameLabel.Size = New System.Drawing.Size(24, 13)
        F_nameLabel.TabIndex = 595
        F_nameLabel.Text = "نام:"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(650, 429)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "تایید Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(563, 429)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 34)
        Me.Button2.TabIndex = 495
        Me.Button2.Text = "انصراف Esc"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "group_code", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(778, 24)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(80, 16)
        Me.NumTextBox.TabIndex = 596
        Me.NumTextBox.TabStop = False
        '
        'CustomerlistBindingSource
        '
        Me.CustomerlistBindingSource.DataMember = "customer_list"
        Me.CustomerlistBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'group_nameTextBox
        '
        Me.group_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "group_name", True))
        Me.group_nameTextBox.Location = New System.Drawing.Point(778, 46)
        Me.group_nameTextBox.Name = "group_nameTextBox"
        Me.group_nameTextBox.ReadOnly = True
        Me.group_nameTextBox.Size = New System.Drawing.Size(80, 21)
        Me.group_nameTextBox.TabIndex = 593
        Me.group_nameTextBox.TabStop = False
        '
        'ComboBox111
        '
        Me.ComboBox111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox111.DataSource = Me.GroupcountBindingSource
        Me.ComboBox111.DisplayMember = "name_group"
        Me.ComboBox111.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox111.FormattingEnabled = True
        Me.ComboBox111.Location = New System.Drawing.Point(551, 11)
        Me.ComboBox111.Name = "ComboBox111"
        Me.ComboBox111.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox111.TabIndex = 598
        Me.ComboBox111.ValueMember = "num"
        '
        'GroupcountBindingSource
        '
        Me.GroupcountBindingSource.DataMember = "group_count"
        Me.GroupcountBindingSource.DataSource = Me.Cyvoro
        '
        'total_count_Label2
        '
        Me.total_count_Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.total_count_Label2.ForeColor = System.Drawing.Color.Maroon
        Me.total_count_Label2.Location = New System.Drawing.Point(279, 7)
        Me.total_count_Label2.Name = "total_count_Label2"
        Me.total_count_Label2.Size = New System.Drawing.Size(53, 21)
        Me.total_count_Label2.TabIndex = 603
        Me.total_count_Label2.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(334, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 602
        Me.Label3.Text = "تعداد اعضاء گروه:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(463, 14)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox1.TabIndex = 605
        Me.CheckBox1.Text = "همه گروه ها"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'mobileTextBox2
        '
        Me.mobileTextBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.mobileTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mobileTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mobileTextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mobileTextBox2.Location = New System.Drawing.Point(778, 73)
        Me.mobileTextBox2.Name = "mobileTextBox2"
        Me.mobileTextBox2.ReadOnly = True
        Me.mobileTextBox2.Size = New System.Drawing.Size(80, 16)
        Me.mobileTextBox2.TabIndex = 609
        Me.mobileTextBox2.TabStop = False
        Me.mobileTextBox2.Text = "موبایل"
        '
        'f_nameTextBox3
        '
        Me.f_nameTextBox3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.f_nameTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.f_nameTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "f_name", True))
        Me.f_nameTextBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.f_nameTextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.f_nameTextBox3.Location = New System.Drawing.Point(778, 95)
        Me.f_nameTextBox3.Name = "f_nameTextBox3"
        Me.f_nameTextBox3.ReadOnly = True
        Me.f_nameTextBox3.Size = New System.Drawing.Size(80, 16)
        Me.f_nameTextBox3.TabIndex = 610
        Me.f_nameTextBox3.TabStop = False
        Me.f_nameTextBox3.Text = "نام"
        '
        'l_nameTextBox4
        '
        Me.l_nameTextBox4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.l_nameTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.l_nameTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "l_name", True))
        Me.l_nameTextBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l_nameTextBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.l_nameTextBox4.Location = New System.Drawing.Point(778, 122)
        Me.l_nameTextBox4.Name = "l_nameTextBox4"
        Me.l_nameTextBox4.ReadOnly = True
        Me.l_nameTextBox4.Size = New System.Drawing.Size(80, 16)
        Me.l_nameTextBox4.TabIndex = 611
        Me.l_nameTextBox4.TabStop = False
        Me.l_nameTextBox4.Text = "خانوادگی"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.auto_searchCheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.CheckBox222)
        Me.Panel2.Location = New System.Drawing.Point(3, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(753, 27)
        Me.Panel2.TabIndex = 612
        '
        'auto_searchCheckBox2
        '
        Me.auto_searchCheckBox2.AutoSize = True
        Me.auto_searchCheckBox2.Checked = True
        Me.auto_searchCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.auto_searchCheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.auto_searchCheckBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.auto_searchCheckBox2.Location = New System.Drawing.Point(3, 4)
        Me.auto_searchCheckBox2.Name = "auto_searchCheckBox2"
        Me.auto_searchCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.auto_searchCheckBox2.Size = New System.Drawing.Size(111, 18)
        Me.auto_searchCheckBox2.TabIndex = 52
        Me.auto_searchCheckBox2.Text = "جستجوی خودکار"
        Me.auto_searchCheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3.Location = New System.Drawing.Point(129, 4)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox3.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox3.TabIndex = 51
        Me.CheckBox3.Text = "جستجو بین کلمات"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox222.Location = New System.Drawing.Point(630, 5)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox222.TabIndex = 1
        Me.CheckBox222.Text = "انتخاب همه"
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.ShapeContainer1)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.none_acceptable_Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.total_count_Label2)
        Me.Panel3.Controls.Add(Me.acceptable_Label2)
        Me.Panel3.Location = New System.Drawing.Point(3, 418)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(425, 29)
        Me.Panel3.TabIndex = 613
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(423, 27)
        Me.ShapeContainer1.TabIndex = 604
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 142
        Me.LineShape3.X2 = 142
        Me.LineShape3.Y1 = -1
        Me.LineShape3.Y2 = 28
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 275
        Me.LineShape2.X2 = 275
        Me.LineShape2.Y1 = -1
        Me.LineShape2.Y2 = 28
        '
        'none_acceptable_Label7
        '
        Me.none_acceptable_Label7.BackColor = System.Drawing.Color.Salmon
        Me.none_acceptable_Label7.ForeColor = System.Drawing.Color.Black
        Me.none_acceptable_Label7.Location = New System.Drawing.Point(1, 0)
        Me.none_acceptable_Label7.Name = "none_acceptable_Label7"
        Me.none_acceptable_Label7.Size = New System.Drawing.Size(39, 27)
        Me.none_acceptable_Label7.TabIndex = 25
        Me.none_acceptable_Label7.Text = "0"
        Me.none_acceptable_Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(43, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "تعداد غیر قابل قبول:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(195, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "تعداد قابل قبول:"
        '
        'acceptable_Label2
        '
        Me.acceptable_Label2.ForeColor = System.Drawing.Color.Maroon
        Me.acceptable_Label2.Location = New System.Drawing.Point(147, 7)
        Me.acceptable_Label2.Name = "acceptable_Label2"
        Me.acceptable_Label2.Size = New System.Drawing.Size(42, 21)
        Me.acceptable_Label2.TabIndex = 23
        Me.acceptable_Label2.Text = "0"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(5, 9)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 28)
        Me.Button3.TabIndex = 627
        Me.Button3.Text = "جستجو F2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.is_selected, Me.open_date, Me.num, Me.f_name, Me.l_name, Me.balance, Me.st_account_col})
        Me.DataGridView1.DataSource = Me.CustomerlistBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(3, 70)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle54
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle55
        Me.DataGridView1.Size = New System.Drawing.Size(753, 346)
        Me.DataGridView1.TabIndex = 633
        Me.DataGridView1.TabStop = False
        '
        'is_selected
        '
        Me.is_selected.DataPropertyName = "is_checked"
        Me.is_selected.HeaderText = "انتخاب شود"
        Me.is_selected.Name = "is_selected"
        Me.is_selected.Width = 90
        '
        'open_date
        '
        Me.open_date.DataPropertyName = "group_name"
        Me.open_date.HeaderText = "نام گروه"
        Me.open_date.Name = "open_date"
        '
        'num
        '
        Me.num.DataPropertyName = "num"
        Me.num.HeaderText = "ش حساب"
        Me.num.Name = "num"
        '
        'f_name
        '
        Me.f_name.DataPropertyName = "f_name"
        Me.f_name.HeaderText = "نام"
        Me.f_name.Name = "f_name"
        '
        'l_name
        '
        Me.l_name.DataPropertyName = "l_name"
        Me.l_name.HeaderText = "نام حانوادگی"
        Me.l_name.Name = "l_name"
        '
        'balance
        '
        Me.balance.DataPropertyName = "balance"
        Me.balance.HeaderText = "موجودی"
        Me.balance.Name = "balance"
        '
        'st_account_col
        '
        Me.st_account_col.DataPropertyName = "st_account"
        Me.st_account_col.HeaderText = "وضعیت حساب"
        Me.st_account_col.Name = "st_account_col"
        '
        'mo_codeTextBox2
        '
        Me.mo_codeTextBox2.AcceptsReturn = True
        Me.mo_codeTextBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.mo_codeTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mo_codeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "num", True))
        Me.mo_codeTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mo_codeTextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mo_codeTextBox2.Location = New System.Drawing.Point(803, 153)
        Me.mo_codeTextBox2.Name = "mo_codeTextBox2"
        Me.mo_codeTextBox2.ReadOnly = True
        Me.mo_codeTextBox2.Size = New System.Drawing.Size(55, 16)
        Me.mo_codeTextBox2.TabIndex = 634
        Me.mo_codeTextBox2.TabStop = False
        Me.mo_codeTextBox2.Text = "کد"
        '
        'Is_selectedLabel
        '
        Me.Is_selectedLabel.AutoSize = True
        Me.Is_selectedLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "is_checked", True))
        Me.Is_selectedLabel.Location = New System.Drawing.Point(803, 201)
        Me.Is_selectedLabel.Name = "Is_selectedLabel"
        Me.Is_selectedLabel.Size = New System.Drawing.Size(61, 13)
        Me.Is_selectedLabel.TabIndex = 652
        Me.Is_selectedLabel.Text = "is selected:"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(759, 471)
        Me.ShapeContainer2.TabIndex = 653
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 459
        Me.LineShape4.X2 = 459
        Me.LineShape4.Y1 = 0
        Me.LineShape4.Y2 = 60
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(707, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 14)
        Me.Label1.TabIndex = 657
        Me.Label1.Text = "نام گروه:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(363, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 660
        Me.Label2.Text = "جستجو بر اساس :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(94, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(101, 21)
        Me.TextBox1.TabIndex = 658
        '
        'ComboBox2
        '
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(212, 12)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox2.Size = New System.Drawing.Size(149, 21)
        Me.ComboBox2.TabIndex = 659
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(195, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(19, 16)
        Me.Label7.TabIndex = 661
        Me.Label7.Text = "="
        '
        'ComboBox3
        '
        Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(776, 305)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox3.Size = New System.Drawing.Size(107, 21)
        Me.ComboBox3.TabIndex = 662
        '
        'Customer_listTableAdapter
        '
        Me.Customer_listTableAdapter.ClearBeforeFill = True
        '
        'balacelb
        '
        Me.balacelb.AutoSize = True
        Me.balacelb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "balance", True))
        Me.balacelb.Location = New System.Drawing.Point(803, 230)
        Me.balacelb.Name = "balacelb"
        Me.balacelb.Size = New System.Drawing.Size(45, 13)
        Me.balacelb.TabIndex = 663
        Me.balacelb.Text = "موجودی"
        '
        'status_Label
        '
        Me.status_Label.AutoSize = True
        Me.status_Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerlistBindingSource, "st_account", True))
        Me.status_Label.Location = New System.Drawing.Point(803, 257)
        Me.status_Label.Name = "status_Label"
        Me.status_Label.Size = New System.Drawing.Size(41, 13)
        Me.status_Label.TabIndex = 664
        Me.status_Label.Text = "وضعیت"
        '
        'Group_countTableAdapter
        '
        Me.Group_countTableAdapter.ClearBeforeFill = True
        '
        'group_select
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(759, 471)
        Me.Controls.Add(Me.status_Label)
        Me.Controls.Add(Me.balacelb)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Is_selectedLabel)
        Me.Controls.Add(Me.mo_codeTextBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.l_nameTextBox4)
        Me.Controls.Add(Me.f_nameTextBox3)
        Me.Controls.Add(Me.mobileTextBox2)
        Me.Controls.Add(Me.ComboBox111)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(F_nameLabel)
        Me.Controls.Add(Me.group_nameTextBox)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "group_select"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتخاب اعضاء گروه برای واریز و برداشت گروهی"
        CType(Me.CustomerlistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupcountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents group_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox111 As System.Windows.Forms.ComboBox
    Friend WithEvents total_count_Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents mobileTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents f_nameTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents l_nameTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents none_acceptable_Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents acceptable_Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents mo_codeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Is_selectedLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox222 As System.Windows.Forms.CheckBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents f_namme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents auto_searchCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CustomerlistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Customer_listTableAdapter As zaltatra.cyvoroTableAdapters.customer_listTableAdapter
    Friend WithEvents balacelb As System.Windows.Forms.Label
    Friend WithEvents status_Label As System.Windows.Forms.Label
    Friend WithEvents is_selected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents open_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents f_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents l_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents st_account_col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupcountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Group_countTableAdapter As zaltatra.cyvoroTableAdapters.group_countTableAdapter
End Class
