<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customer_group_register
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
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Acc_typeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customer_group_register))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.new_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.edit_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.delete_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cancel_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Group_registerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fenbetor_givetake = New zaltatra.fenbetor_givetake()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.num_tb = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Acc_type_codeLabel1 = New System.Windows.Forms.Label()
        Me.Acc_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Group_registerTableAdapter = New zaltatra.fenbetor_givetakeTableAdapters.group_registerTableAdapter()
        Me.TableAdapterManager = New zaltatra.fenbetor_givetakeTableAdapters.TableAdapterManager()
        Me.Group_registerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Acc_typeLabel = New System.Windows.Forms.Label()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Group_registerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fenbetor_givetake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group_registerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label7.Location = New System.Drawing.Point(85, 4)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 365
        Label7.Text = "زمان:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(242, 3)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(32, 13)
        Label5.TabIndex = 363
        Label5.Text = "تاریخ:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label6.Location = New System.Drawing.Point(417, 4)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 361
        Label6.Text = "نام کاربر:"
        '
        'Acc_typeLabel
        '
        Acc_typeLabel.AutoSize = True
        Acc_typeLabel.Location = New System.Drawing.Point(590, 121)
        Acc_typeLabel.Name = "Acc_typeLabel"
        Acc_typeLabel.Size = New System.Drawing.Size(60, 13)
        Acc_typeLabel.TabIndex = 587
        Acc_typeLabel.Text = "نوع حساب:"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.CountItemFormat = "از {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.new_butt, Me.ToolStripSeparator1, Me.edit_butt, Me.ToolStripSeparator8, Me.delete_butt, Me.ToolStripSeparator2, Me.save_butt, Me.ToolStripSeparator3, Me.cancel_butt, Me.ToolStripSeparator4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(489, 31)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.TabStop = True
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'new_butt
        '
        Me.new_butt.Image = CType(resources.GetObject("new_butt.Image"), System.Drawing.Image)
        Me.new_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.new_butt.Name = "new_butt"
        Me.new_butt.Size = New System.Drawing.Size(88, 28)
        Me.new_butt.Text = "گروه جدید F2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'edit_butt
        '
        Me.edit_butt.Image = CType(resources.GetObject("edit_butt.Image"), System.Drawing.Image)
        Me.edit_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.edit_butt.Name = "edit_butt"
        Me.edit_butt.Size = New System.Drawing.Size(69, 28)
        Me.edit_butt.Text = "اصلاح F3"
        Me.edit_butt.ToolTipText = "اصلاح اطلاعات"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 31)
        '
        'delete_butt
        '
        Me.delete_butt.Image = CType(resources.GetObject("delete_butt.Image"), System.Drawing.Image)
        Me.delete_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.delete_butt.Name = "delete_butt"
        Me.delete_butt.Size = New System.Drawing.Size(90, 28)
        Me.delete_butt.Text = "حذف ردیف F4"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'save_butt
        '
        Me.save_butt.Enabled = False
        Me.save_butt.Image = CType(resources.GetObject("save_butt.Image"), System.Drawing.Image)
        Me.save_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(69, 28)
        Me.save_butt.Text = "ذخیره F5"
        Me.save_butt.ToolTipText = "ذخیره اطلاعات وارد شده در حافظه"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 31)
        '
        'cancel_butt
        '
        Me.cancel_butt.Enabled = False
        Me.cancel_butt.Image = CType(resources.GetObject("cancel_butt.Image"), System.Drawing.Image)
        Me.cancel_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_butt.Name = "cancel_butt"
        Me.cancel_butt.Size = New System.Drawing.Size(77, 28)
        Me.cancel_butt.Text = "انصراف F6"
        Me.cancel_butt.ToolTipText = "لغو اطلاعاتی که هنوز ذخیره نشده اند"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 31)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.num_tb)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(478, 170)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_registerBindingSource, "desc", True))
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(19, 78)
        Me.TextBox4.MaxLength = 250
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(385, 58)
        Me.TextBox4.TabIndex = 2
        '
        'Group_registerBindingSource
        '
        Me.Group_registerBindingSource.DataMember = "group_register"
        Me.Group_registerBindingSource.DataSource = Me.Fenbetor_givetake
        '
        'Fenbetor_givetake
        '
        Me.Fenbetor_givetake.DataSetName = "fenbetor_givetake"
        Me.Fenbetor_givetake.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_registerBindingSource, "name_group", True))
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(18, 48)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(386, 22)
        Me.TextBox2.TabIndex = 0
        '
        'num_tb
        '
        Me.num_tb.BackColor = System.Drawing.Color.LightSteelBlue
        Me.num_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_registerBindingSource, "num", True))
        Me.num_tb.Enabled = False
        Me.num_tb.Location = New System.Drawing.Point(334, 20)
        Me.num_tb.Name = "num_tb"
        Me.num_tb.ReadOnly = True
        Me.num_tb.Size = New System.Drawing.Size(70, 22)
        Me.num_tb.TabIndex = 587
        Me.num_tb.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(407, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(54, 14)
        Me.Label9.TabIndex = 583
        Me.Label9.Text = "توضیحات:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(407, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(54, 14)
        Me.Label1.TabIndex = 586
        Me.Label1.Text = "کد گروه :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(407, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(55, 14)
        Me.Label12.TabIndex = 584
        Me.Label12.Text = "نام گروه :"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_registerBindingSource, "acc_type_code", True))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(512, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 23)
        Me.Label2.TabIndex = 590
        Me.Label2.Text = "-"
        '
        'Acc_type_codeLabel1
        '
        Me.Acc_type_codeLabel1.AutoSize = True
        Me.Acc_type_codeLabel1.Location = New System.Drawing.Point(590, 150)
        Me.Acc_type_codeLabel1.Name = "Acc_type_codeLabel1"
        Me.Acc_type_codeLabel1.Size = New System.Drawing.Size(74, 13)
        Me.Acc_type_codeLabel1.TabIndex = 589
        Me.Acc_type_codeLabel1.Text = "کد نوع حساب:"
        '
        'Acc_typeComboBox
        '
        Me.Acc_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_registerBindingSource, "acc_type", True))
        Me.Acc_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Acc_typeComboBox.FormattingEnabled = True
        Me.Acc_typeComboBox.Items.AddRange(New Object() {"قرض الحسنه", "سهام", "سپرده گذاری"})
        Me.Acc_typeComboBox.Location = New System.Drawing.Point(512, 118)
        Me.Acc_typeComboBox.Name = "Acc_typeComboBox"
        Me.Acc_typeComboBox.Size = New System.Drawing.Size(74, 21)
        Me.Acc_typeComboBox.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_registerBindingSource, "darsad_karmozd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0"))
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(512, 90)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(74, 22)
        Me.TextBox3.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(590, 95)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(69, 13)
        Me.Label20.TabIndex = 585
        Me.Label20.Text = "درصد کارمزد :"
        '
        'Group_registerTableAdapter
        '
        Me.Group_registerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.close_accountTableAdapter = Nothing
        Me.TableAdapterManager.give_typeTableAdapter = Nothing
        Me.TableAdapterManager.givtakeTableAdapter = Nothing
        Me.TableAdapterManager.group_registerTableAdapter = Me.Group_registerTableAdapter
        Me.TableAdapterManager.info_vTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = zaltatra.fenbetor_givetakeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Group_registerDataGridView
        '
        Me.Group_registerDataGridView.AllowUserToAddRows = False
        Me.Group_registerDataGridView.AllowUserToDeleteRows = False
        Me.Group_registerDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Group_registerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Group_registerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Group_registerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Group_registerDataGridView.Location = New System.Drawing.Point(6, 190)
        Me.Group_registerDataGridView.Name = "Group_registerDataGridView"
        Me.Group_registerDataGridView.ReadOnly = True
        Me.Group_registerDataGridView.Size = New System.Drawing.Size(478, 181)
        Me.Group_registerDataGridView.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.System_timeLabel1)
        Me.Panel2.Controls.Add(Me.Operator_numLabel1)
        Me.Panel2.Controls.Add(Me.System_dateLabel1)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 377)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(489, 24)
        Me.Panel2.TabIndex = 4
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_timeLabel1.Location = New System.Drawing.Point(4, 3)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(75, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Operator_numLabel1.Location = New System.Drawing.Point(280, 3)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(135, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_dateLabel1.Location = New System.Drawing.Point(122, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(114, 23)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(419, 163)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(67, 27)
        Me.Button8.TabIndex = 652
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'customer_group_register
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(489, 401)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Acc_type_codeLabel1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Acc_typeComboBox)
        Me.Controls.Add(Acc_typeLabel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Group_registerDataGridView)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label20)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "customer_group_register"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف گروه "
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Group_registerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fenbetor_givetake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group_registerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents new_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents edit_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents delete_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents num_tb As System.Windows.Forms.TextBox
    Friend WithEvents Fenbetor_givetake As zaltatra.fenbetor_givetake
    Friend WithEvents Group_registerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Group_registerTableAdapter As zaltatra.fenbetor_givetakeTableAdapters.group_registerTableAdapter
    Friend WithEvents TableAdapterManager As zaltatra.fenbetor_givetakeTableAdapters.TableAdapterManager
    Friend WithEvents Group_registerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Acc_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Acc_type_codeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
