<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sandoq_info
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
        Me.components = New System.ComponentModel.Container
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SandoqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.sandoq_name_tb = New System.Windows.Forms.TextBox
        Me.first_cash_tb = New C1.Win.C1Input.C1TextBox
        Me.first_date_tb = New System.Windows.Forms.MaskedTextBox
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.NumLabel = New System.Windows.Forms.Label
        Me.First_cashLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.new_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.edit_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.delete_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.save_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cancel_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SandoqTableAdapter = New zaltatra.cyvoroTableAdapters.sandoqTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.System_dateLabel1 = New System.Windows.Forms.Label
        Me.Operator_numLabel1 = New System.Windows.Forms.Label
        Me.System_timeLabel1 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        CType(Me.SandoqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.first_cash_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(259, 6)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(32, 13)
        Label7.TabIndex = 624
        Label7.Text = "تاریخ:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(81, 5)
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
        Label30.Location = New System.Drawing.Point(511, 6)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(47, 13)
        Label30.TabIndex = 361
        Label30.Text = "نام کاربر:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label6.ForeColor = System.Drawing.Color.Maroon
        Label6.Location = New System.Drawing.Point(239, 41)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(14, 14)
        Label6.TabIndex = 625
        Label6.Text = "*"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label9.ForeColor = System.Drawing.Color.Maroon
        Label9.Location = New System.Drawing.Point(239, 97)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(14, 14)
        Label9.TabIndex = 626
        Label9.Text = "*"
        '
        'SandoqBindingSource
        '
        Me.SandoqBindingSource.DataMember = "sandoq"
        Me.SandoqBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.DataGridView1.Location = New System.Drawing.Point(5, 205)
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
        Me.DataGridView1.Size = New System.Drawing.Size(567, 159)
        Me.DataGridView1.TabIndex = 3
        Me.DataGridView1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Label9)
        Me.Panel4.Controls.Add(Label6)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.sandoq_name_tb)
        Me.Panel4.Controls.Add(Me.first_cash_tb)
        Me.Panel4.Controls.Add(Me.first_date_tb)
        Me.Panel4.Controls.Add(Me.NumTextBox)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.NumLabel)
        Me.Panel4.Controls.Add(Me.First_cashLabel)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(5, 34)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(567, 135)
        Me.Panel4.TabIndex = 0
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
        Me.Button4.Location = New System.Drawing.Point(258, 93)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 23)
        Me.Button4.TabIndex = 622
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'sandoq_name_tb
        '
        Me.sandoq_name_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandoqBindingSource, "sandoq_name", True))
        Me.sandoq_name_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_name_tb.Location = New System.Drawing.Point(259, 37)
        Me.sandoq_name_tb.Name = "sandoq_name_tb"
        Me.sandoq_name_tb.Size = New System.Drawing.Size(150, 22)
        Me.sandoq_name_tb.TabIndex = 0
        '
        'first_cash_tb
        '
        Me.first_cash_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SandoqBindingSource, "first_cash", True))
        Me.first_cash_tb.DataType = GetType(Double)
        Me.first_cash_tb.DisableOnNoData = False
        Me.first_cash_tb.DisplayFormat.CustomFormat = "c0"
        Me.first_cash_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.first_cash_tb.EditFormat.CustomFormat = "c0"
        Me.first_cash_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.first_cash_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.first_cash_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.first_cash_tb.Location = New System.Drawing.Point(259, 65)
        Me.first_cash_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.first_cash_tb.Name = "first_cash_tb"
        Me.first_cash_tb.NullText = "0"
        Me.first_cash_tb.Size = New System.Drawing.Size(150, 22)
        Me.first_cash_tb.TabIndex = 1
        Me.first_cash_tb.Tag = Nothing
        '
        'first_date_tb
        '
        Me.first_date_tb.BackColor = System.Drawing.Color.White
        Me.first_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandoqBindingSource, "first_mojoodi_date", True))
        Me.first_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.first_date_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.first_date_tb.Location = New System.Drawing.Point(303, 94)
        Me.first_date_tb.Mask = "0000/99/99"
        Me.first_date_tb.Name = "first_date_tb"
        Me.first_date_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.first_date_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.first_date_tb.Size = New System.Drawing.Size(106, 22)
        Me.first_date_tb.TabIndex = 2
        Me.first_date_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.first_date_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandoqBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(259, 9)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(150, 22)
        Me.NumTextBox.TabIndex = 84
        Me.NumTextBox.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(412, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(103, 14)
        Me.Label12.TabIndex = 619
        Me.Label12.Text = "تاریخ موجودی اولیه:"
        '
        'NumLabel
        '
        Me.NumLabel.AutoSize = True
        Me.NumLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumLabel.Location = New System.Drawing.Point(412, 13)
        Me.NumLabel.Name = "NumLabel"
        Me.NumLabel.Size = New System.Drawing.Size(61, 14)
        Me.NumLabel.TabIndex = 613
        Me.NumLabel.Text = "کد صندوق:"
        '
        'First_cashLabel
        '
        Me.First_cashLabel.AutoSize = True
        Me.First_cashLabel.BackColor = System.Drawing.Color.Transparent
        Me.First_cashLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.First_cashLabel.Location = New System.Drawing.Point(412, 69)
        Me.First_cashLabel.Name = "First_cashLabel"
        Me.First_cashLabel.Size = New System.Drawing.Size(77, 14)
        Me.First_cashLabel.TabIndex = 617
        Me.First_cashLabel.Text = "موجودی اولیه:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(412, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(62, 14)
        Me.Label1.TabIndex = 614
        Me.Label1.Text = "نام صندوق:"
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.new_button, Me.ToolStripSeparator1, Me.edit_button, Me.ToolStripSeparator2, Me.delete_button, Me.ToolStripSeparator9, Me.save_button, Me.ToolStripSeparator3, Me.cancel_button, Me.ToolStripSeparator4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(576, 34)
        Me.BindingNavigator1.TabIndex = 0
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'new_button
        '
        Me.new_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.new_button.Name = "new_button"
        Me.new_button.Size = New System.Drawing.Size(91, 31)
        Me.new_button.Text = "  صندوق جدید F2"
        Me.new_button.ToolTipText = "ثبت اطلاعات جدید"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'edit_button
        '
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
        'SandoqTableAdapter
        '
        Me.SandoqTableAdapter.ClearBeforeFill = True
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
        Me.Panel1.Location = New System.Drawing.Point(0, 369)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 28)
        Me.Panel1.TabIndex = 5
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandoqBindingSource, "system_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(125, 6)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(128, 23)
        Me.System_dateLabel1.TabIndex = 626
        Me.System_dateLabel1.Text = "-"
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandoqBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Location = New System.Drawing.Point(339, 6)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(171, 25)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(11, 6)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(64, 23)
        Me.System_timeLabel1.TabIndex = 627
        Me.System_timeLabel1.Text = "-"
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(502, 172)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 29)
        Me.Button8.TabIndex = 834
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'sandoq_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(576, 397)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sandoq_info"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف صندوق"
        CType(Me.SandoqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.first_cash_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents SandoqBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SandoqTableAdapter As zaltatra.cyvoroTableAdapters.sandoqTableAdapter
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
    Friend WithEvents sandoq_name_tb As System.Windows.Forms.TextBox
    Friend WithEvents first_cash_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents first_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumLabel As System.Windows.Forms.Label
    Friend WithEvents First_cashLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
