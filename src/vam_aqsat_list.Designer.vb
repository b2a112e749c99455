<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_aqsat_list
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
        Dim NumLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vam_aqsat_list))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.AqsatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.print_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.girandeh_hesab_num = New System.Windows.Forms.TextBox
        Me.sandoq_code = New System.Windows.Forms.TextBox
        Me.vam_price = New System.Windows.Forms.TextBox
        Me.karmozd_sum = New System.Windows.Forms.TextBox
        Me.total_bedehi = New System.Windows.Forms.TextBox
        Me.total_given_aqsat = New System.Windows.Forms.TextBox
        Me.total_mandeh_bedehi = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.VamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.System_dateLabel1 = New System.Windows.Forms.Label
        Me.Operator_numLabel1 = New System.Windows.Forms.Label
        Me.System_timeLabel1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.sanad_numm_lbl = New System.Windows.Forms.Label
        Me.VamTableAdapter = New zaltatra.cyvoroTableAdapters.vamTableAdapter
        Me.AqsatTableAdapter = New zaltatra.cyvoroTableAdapters.aqsatTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaresiddateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DaryaftdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SerialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tedad_rooz_dirkard = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mablaq_dirkard = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QestamountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mandeh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.vam_code = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        NumLabel = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.AqsatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        NumLabel.Location = New System.Drawing.Point(801, 85)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(61, 13)
        NumLabel.TabIndex = 0
        NumLabel.Text = "ش ح گیرنده"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label9.Location = New System.Drawing.Point(801, 117)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(59, 13)
        Label9.TabIndex = 567
        Label9.Text = "کد صندوق:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label11.Location = New System.Drawing.Point(157, 10)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(49, 13)
        Label11.TabIndex = 563
        Label11.Text = "مبلغ وام:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label12.Location = New System.Drawing.Point(157, 37)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(39, 13)
        Label12.TabIndex = 565
        Label12.Text = "کارمزد:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label13.Location = New System.Drawing.Point(157, 66)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(78, 13)
        Label13.TabIndex = 567
        Label13.Text = "جمع کل بدهی:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Maroon
        Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label14.Location = New System.Drawing.Point(1, 25)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(15, 14)
        Label14.TabIndex = 569
        Label14.Text = "+"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.Maroon
        Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label15.Location = New System.Drawing.Point(1, 64)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(16, 14)
        Label15.TabIndex = 570
        Label15.Text = "="
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.Maroon
        Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label16.Location = New System.Drawing.Point(3, 86)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(14, 14)
        Label16.TabIndex = 573
        Label16.Text = "_"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label17.Location = New System.Drawing.Point(157, 93)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(82, 13)
        Label17.TabIndex = 574
        Label17.Text = "اقساط پرداختی:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.Maroon
        Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label18.Location = New System.Drawing.Point(1, 118)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(16, 14)
        Label18.TabIndex = 576
        Label18.Text = "="
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label19.Location = New System.Drawing.Point(157, 120)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(81, 13)
        Label19.TabIndex = 577
        Label19.Text = "مانده کل بدهی:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label6.Location = New System.Drawing.Point(398, 3)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 361
        Label6.Text = "نام کاربر:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(231, 3)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(32, 13)
        Label5.TabIndex = 363
        Label5.Text = "تاریخ:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label7.Location = New System.Drawing.Point(89, 4)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 365
        Label7.Text = "زمان:"
        Label7.Visible = False
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(566, 4)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(89, 13)
        Label20.TabIndex = 632
        Label20.Text = "ش سند اتوماتیک:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(797, 141)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(40, 13)
        Label1.TabIndex = 615
        Label1.Text = "کد وام:"
        '
        'AqsatBindingSource
        '
        Me.AqsatBindingSource.DataMember = "aqsat"
        Me.AqsatBindingSource.DataSource = Me.Cyvoro
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.print_button, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(726, 33)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.TabStop = True
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 33)
        '
        'print_button
        '
        Me.print_button.Image = CType(resources.GetObject("print_button.Image"), System.Drawing.Image)
        Me.print_button.ImageTransparentColor = System.Drawing.Color.Black
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(186, 30)
        Me.print_button.Text = "چاپ لیست اقساط پرداختی مشتری "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 33)
        '
        'girandeh_hesab_num
        '
        Me.girandeh_hesab_num.BackColor = System.Drawing.Color.LightSteelBlue
        Me.girandeh_hesab_num.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "girandeh_account_num", True))
        Me.girandeh_hesab_num.Location = New System.Drawing.Point(754, 82)
        Me.girandeh_hesab_num.MaxLength = 50
        Me.girandeh_hesab_num.Name = "girandeh_hesab_num"
        Me.girandeh_hesab_num.ReadOnly = True
        Me.girandeh_hesab_num.Size = New System.Drawing.Size(41, 21)
        Me.girandeh_hesab_num.TabIndex = 551
        '
        'sandoq_code
        '
        Me.sandoq_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "sandoq_num", True))
        Me.sandoq_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sandoq_code.Location = New System.Drawing.Point(754, 109)
        Me.sandoq_code.MaxLength = 50
        Me.sandoq_code.Name = "sandoq_code"
        Me.sandoq_code.ReadOnly = True
        Me.sandoq_code.Size = New System.Drawing.Size(41, 22)
        Me.sandoq_code.TabIndex = 568
        Me.sandoq_code.TabStop = False
        '
        'vam_price
        '
        Me.vam_price.BackColor = System.Drawing.Color.LightSteelBlue
        Me.vam_price.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.vam_price.Location = New System.Drawing.Point(18, 6)
        Me.vam_price.MaxLength = 50
        Me.vam_price.Name = "vam_price"
        Me.vam_price.ReadOnly = True
        Me.vam_price.Size = New System.Drawing.Size(133, 22)
        Me.vam_price.TabIndex = 564
        Me.vam_price.TabStop = False
        '
        'karmozd_sum
        '
        Me.karmozd_sum.BackColor = System.Drawing.Color.LightSteelBlue
        Me.karmozd_sum.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.karmozd_sum.Location = New System.Drawing.Point(18, 33)
        Me.karmozd_sum.MaxLength = 50
        Me.karmozd_sum.Name = "karmozd_sum"
        Me.karmozd_sum.ReadOnly = True
        Me.karmozd_sum.Size = New System.Drawing.Size(133, 22)
        Me.karmozd_sum.TabIndex = 566
        Me.karmozd_sum.TabStop = False
        '
        'total_bedehi
        '
        Me.total_bedehi.BackColor = System.Drawing.Color.LightSteelBlue
        Me.total_bedehi.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_bedehi.Location = New System.Drawing.Point(18, 60)
        Me.total_bedehi.MaxLength = 50
        Me.total_bedehi.Name = "total_bedehi"
        Me.total_bedehi.ReadOnly = True
        Me.total_bedehi.Size = New System.Drawing.Size(133, 22)
        Me.total_bedehi.TabIndex = 568
        Me.total_bedehi.TabStop = False
        '
        'total_given_aqsat
        '
        Me.total_given_aqsat.BackColor = System.Drawing.Color.LightSteelBlue
        Me.total_given_aqsat.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_given_aqsat.Location = New System.Drawing.Point(18, 87)
        Me.total_given_aqsat.MaxLength = 50
        Me.total_given_aqsat.Name = "total_given_aqsat"
        Me.total_given_aqsat.ReadOnly = True
        Me.total_given_aqsat.Size = New System.Drawing.Size(133, 22)
        Me.total_given_aqsat.TabIndex = 575
        Me.total_given_aqsat.TabStop = False
        '
        'total_mandeh_bedehi
        '
        Me.total_mandeh_bedehi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.total_mandeh_bedehi.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total_mandeh_bedehi.Location = New System.Drawing.Point(18, 114)
        Me.total_mandeh_bedehi.MaxLength = 50
        Me.total_mandeh_bedehi.Name = "total_mandeh_bedehi"
        Me.total_mandeh_bedehi.ReadOnly = True
        Me.total_mandeh_bedehi.Size = New System.Drawing.Size(133, 22)
        Me.total_mandeh_bedehi.TabIndex = 578
        Me.total_mandeh_bedehi.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.total_mandeh_bedehi)
        Me.Panel5.Controls.Add(Label14)
        Me.Panel5.Controls.Add(Label11)
        Me.Panel5.Controls.Add(Label16)
        Me.Panel5.Controls.Add(Label19)
        Me.Panel5.Controls.Add(Me.vam_price)
        Me.Panel5.Controls.Add(Label12)
        Me.Panel5.Controls.Add(Me.total_given_aqsat)
        Me.Panel5.Controls.Add(Me.karmozd_sum)
        Me.Panel5.Controls.Add(Label13)
        Me.Panel5.Controls.Add(Label17)
        Me.Panel5.Controls.Add(Me.total_bedehi)
        Me.Panel5.Controls.Add(Label15)
        Me.Panel5.Controls.Add(Label18)
        Me.Panel5.Location = New System.Drawing.Point(5, 493)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(248, 148)
        Me.Panel5.TabIndex = 574
        '
        'VamBindingSource
        '
        Me.VamBindingSource.DataMember = "vam"
        Me.VamBindingSource.DataSource = Me.Cyvoro
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "system_date", True))
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_dateLabel1.Location = New System.Drawing.Point(126, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(99, 23)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "user_name", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Operator_numLabel1.Location = New System.Drawing.Point(269, 2)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(123, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "system_time", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.System_timeLabel1.Location = New System.Drawing.Point(8, 3)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(75, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
        Me.System_timeLabel1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Label20)
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Me.sanad_numm_lbl)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.System_timeLabel1)
        Me.Panel2.Controls.Add(Me.Operator_numLabel1)
        Me.Panel2.Controls.Add(Me.System_dateLabel1)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 644)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(726, 24)
        Me.Panel2.TabIndex = 480
        '
        'sanad_numm_lbl
        '
        Me.sanad_numm_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "sanad_numm", True))
        Me.sanad_numm_lbl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sanad_numm_lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sanad_numm_lbl.Location = New System.Drawing.Point(496, 3)
        Me.sanad_numm_lbl.Name = "sanad_numm_lbl"
        Me.sanad_numm_lbl.Size = New System.Drawing.Size(65, 23)
        Me.sanad_numm_lbl.TabIndex = 633
        Me.sanad_numm_lbl.Text = "-"
        '
        'VamTableAdapter
        '
        Me.VamTableAdapter.ClearBeforeFill = True
        '
        'AqsatTableAdapter
        '
        Me.AqsatTableAdapter.ClearBeforeFill = True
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
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.SaresiddateDataGridViewTextBoxColumn, Me.DaryaftdateDataGridViewTextBoxColumn, Me.SerialDataGridViewTextBoxColumn, Me.tedad_rooz_dirkard, Me.mablaq_dirkard, Me.QestamountDataGridViewTextBoxColumn, Me.mandeh})
        Me.DataGridView1.DataSource = Me.AqsatBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(7, 34)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(714, 460)
        Me.DataGridView1.TabIndex = 605
        Me.DataGridView1.TabStop = False
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "کد سند"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumDataGridViewTextBoxColumn.Width = 60
        '
        'SaresiddateDataGridViewTextBoxColumn
        '
        Me.SaresiddateDataGridViewTextBoxColumn.DataPropertyName = "saresid_date"
        Me.SaresiddateDataGridViewTextBoxColumn.HeaderText = "سررسید"
        Me.SaresiddateDataGridViewTextBoxColumn.Name = "SaresiddateDataGridViewTextBoxColumn"
        Me.SaresiddateDataGridViewTextBoxColumn.ReadOnly = True
        Me.SaresiddateDataGridViewTextBoxColumn.Width = 85
        '
        'DaryaftdateDataGridViewTextBoxColumn
        '
        Me.DaryaftdateDataGridViewTextBoxColumn.DataPropertyName = "daryaft_date"
        Me.DaryaftdateDataGridViewTextBoxColumn.HeaderText = "تاربخ دریافت"
        Me.DaryaftdateDataGridViewTextBoxColumn.Name = "DaryaftdateDataGridViewTextBoxColumn"
        Me.DaryaftdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DaryaftdateDataGridViewTextBoxColumn.Width = 85
        '
        'SerialDataGridViewTextBoxColumn
        '
        Me.SerialDataGridViewTextBoxColumn.DataPropertyName = "serial"
        Me.SerialDataGridViewTextBoxColumn.HeaderText = "سریال برگه"
        Me.SerialDataGridViewTextBoxColumn.Name = "SerialDataGridViewTextBoxColumn"
        Me.SerialDataGridViewTextBoxColumn.ReadOnly = True
        Me.SerialDataGridViewTextBoxColumn.Width = 80
        '
        'tedad_rooz_dirkard
        '
        Me.tedad_rooz_dirkard.DataPropertyName = "tedad_rooz_dirkard"
        Me.tedad_rooz_dirkard.HeaderText = "روز دیرکرد"
        Me.tedad_rooz_dirkard.Name = "tedad_rooz_dirkard"
        Me.tedad_rooz_dirkard.ReadOnly = True
        Me.tedad_rooz_dirkard.Width = 65
        '
        'mablaq_dirkard
        '
        Me.mablaq_dirkard.DataPropertyName = "mablaq_dirkard"
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = "0"
        Me.mablaq_dirkard.DefaultCellStyle = DataGridViewCellStyle5
        Me.mablaq_dirkard.HeaderText = "مبلغ دیرکرد"
        Me.mablaq_dirkard.Name = "mablaq_dirkard"
        Me.mablaq_dirkard.ReadOnly = True
        Me.mablaq_dirkard.Width = 80
        '
        'QestamountDataGridViewTextBoxColumn
        '
        Me.QestamountDataGridViewTextBoxColumn.DataPropertyName = "qest_amount"
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.QestamountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.QestamountDataGridViewTextBoxColumn.HeaderText = "مبلغ اقساط"
        Me.QestamountDataGridViewTextBoxColumn.Name = "QestamountDataGridViewTextBoxColumn"
        Me.QestamountDataGridViewTextBoxColumn.ReadOnly = True
        Me.QestamountDataGridViewTextBoxColumn.Width = 95
        '
        'mandeh
        '
        Me.mandeh.DataPropertyName = "mandeh"
        Me.mandeh.HeaderText = "مانده"
        Me.mandeh.Name = "mandeh"
        Me.mandeh.ReadOnly = True
        Me.mandeh.Width = 95
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Location = New System.Drawing.Point(252, 493)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(469, 25)
        Me.Panel6.TabIndex = 614
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(13, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(446, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "کاربر عزیز: لطفا حکم  دیرکرد  را از مجتهد خودتان بپرسید تا خدای ناکرده دچار ربا " & _
            "ومال حرام نشوید."
        '
        'vam_code
        '
        Me.vam_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.vam_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqsatBindingSource, "vam_number", True))
        Me.vam_code.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.vam_code.Location = New System.Drawing.Point(754, 137)
        Me.vam_code.MaxLength = 50
        Me.vam_code.Name = "vam_code"
        Me.vam_code.ReadOnly = True
        Me.vam_code.Size = New System.Drawing.Size(41, 22)
        Me.vam_code.TabIndex = 616
        Me.vam_code.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(595, 541)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(126, 31)
        Me.Button3.TabIndex = 617
        Me.Button3.Text = "نظر قرآن درباره ربا"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'vam_aqsat_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(726, 668)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.vam_code)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.sandoq_code)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.girandeh_hesab_num)
        Me.Controls.Add(NumLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "vam_aqsat_list"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست اقساط دریافتی"
        CType(Me.AqsatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents girandeh_hesab_num As System.Windows.Forms.TextBox
    Friend WithEvents VamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VamTableAdapter As zaltatra.cyvoroTableAdapters.vamTableAdapter
    Friend WithEvents sandoq_code As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vam_price As System.Windows.Forms.TextBox
    Friend WithEvents total_bedehi As System.Windows.Forms.TextBox
    Friend WithEvents karmozd_sum As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents total_mandeh_bedehi As System.Windows.Forms.TextBox
    Friend WithEvents total_given_aqsat As System.Windows.Forms.TextBox
    Friend WithEvents MandehDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents sanad_numm_lbl As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents AqsatTableAdapter As zaltatra.cyvoroTableAdapters.aqsatTableAdapter
    Friend WithEvents AqsatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents vam_code As System.Windows.Forms.TextBox
    Friend WithEvents print_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaresiddateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaryaftdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tedad_rooz_dirkard As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mablaq_dirkard As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QestamountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mandeh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
