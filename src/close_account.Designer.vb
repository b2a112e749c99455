<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class close_account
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
        Dim Label8 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim L_nameLabel As System.Windows.Forms.Label
        Dim SerialLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(close_account))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.System_timeLabel1 = New System.Windows.Forms.Label()
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Operator_numLabel1 = New System.Windows.Forms.Label()
        Me.System_dateLabel1 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.save_butt = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.new_butt = New System.Windows.Forms.ToolStripButton()
        Me.cancel_butt = New System.Windows.Forms.ToolStripButton()
        Me.edit_butt = New System.Windows.Forms.ToolStripButton()
        Me.delete_butt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.vam_sum_tb = New System.Windows.Forms.TextBox()
        Me.aqsat_remain_sum_tb = New System.Windows.Forms.TextBox()
        Me.txt_fname1 = New System.Windows.Forms.TextBox()
        Me.account_number_tb = New System.Windows.Forms.TextBox()
        Me.Com_stt_acc = New System.Windows.Forms.ComboBox()
        Me.account_balance_tb = New System.Windows.Forms.TextBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.txt_lname = New System.Windows.Forms.TextBox()
        Me.txt_ellat1 = New System.Windows.Forms.TextBox()
        Me.InfoTableAdapter = New zaltatra.cyvoroTableAdapters.infoTableAdapter()
        Me.VamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VamTableAdapter = New zaltatra.cyvoroTableAdapters.vamTableAdapter()
        Me.AqsatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqsatTableAdapter = New zaltatra.cyvoroTableAdapters.aqsatTableAdapter()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        L_nameLabel = New System.Windows.Forms.Label()
        SerialLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqsatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(88, 4)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(31, 13)
        Label7.TabIndex = 365
        Label7.Text = "زمان:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(288, 4)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(32, 13)
        Label5.TabIndex = 363
        Label5.Text = "تاریخ:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(519, 4)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 361
        Label6.Text = "نام کاربر:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label8.Location = New System.Drawing.Point(440, 33)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(25, 14)
        Label8.TabIndex = 628
        Label8.Text = "نام:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label4.Location = New System.Drawing.Point(440, 89)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(95, 14)
        Label4.TabIndex = 626
        Label4.Text = "  شماره حساب :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(440, 228)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(93, 14)
        Label2.TabIndex = 622
        Label2.Text = " وضعیت حساب :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label1.Location = New System.Drawing.Point(440, 118)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(94, 14)
        Label1.TabIndex = 620
        Label1.Text = "موجودی حساب :"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DateLabel.Location = New System.Drawing.Point(440, 200)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(33, 14)
        DateLabel.TabIndex = 618
        DateLabel.Text = "تاریخ:"
        '
        'L_nameLabel
        '
        L_nameLabel.AutoSize = True
        L_nameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        L_nameLabel.Location = New System.Drawing.Point(440, 61)
        L_nameLabel.Name = "L_nameLabel"
        L_nameLabel.Size = New System.Drawing.Size(76, 14)
        L_nameLabel.TabIndex = 616
        L_nameLabel.Text = "نام خانوادگی:"
        '
        'SerialLabel
        '
        SerialLabel.AutoSize = True
        SerialLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        SerialLabel.Location = New System.Drawing.Point(440, 257)
        SerialLabel.Name = "SerialLabel"
        SerialLabel.Size = New System.Drawing.Size(97, 14)
        SerialLabel.TabIndex = 615
        SerialLabel.Text = " علت / توضیحات :"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label9.Location = New System.Drawing.Point(440, 146)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(100, 14)
        Label9.TabIndex = 630
        Label9.Text = "جمع اقساط مانده:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label10.Location = New System.Drawing.Point(440, 174)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(52, 14)
        Label10.TabIndex = 632
        Label10.Text = "جمع وام:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label12.Location = New System.Drawing.Point(230, 118)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(26, 14)
        Label12.TabIndex = 635
        Label12.Text = "ریال"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label11.Location = New System.Drawing.Point(230, 146)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(26, 14)
        Label11.TabIndex = 634
        Label11.Text = "ریال"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label3.Location = New System.Drawing.Point(231, 174)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(26, 14)
        Label3.TabIndex = 633
        Label3.Text = "ریال"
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
        Me.Panel2.Location = New System.Drawing.Point(0, 379)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(576, 24)
        Me.Panel2.TabIndex = 601
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "time_close", True))
        Me.System_timeLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Location = New System.Drawing.Point(5, 3)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(80, 23)
        Me.System_timeLabel1.TabIndex = 453
        Me.System_timeLabel1.Text = "-"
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
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "name_user", True))
        Me.Operator_numLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Location = New System.Drawing.Point(375, 3)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(145, 23)
        Me.Operator_numLabel1.TabIndex = 447
        Me.Operator_numLabel1.Text = "-"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Location = New System.Drawing.Point(152, 3)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(130, 23)
        Me.System_dateLabel1.TabIndex = 451
        Me.System_dateLabel1.Text = "-"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 33)
        Me.ToolStripSeparator7.Visible = False
        '
        'save_butt
        '
        Me.save_butt.Image = CType(resources.GetObject("save_butt.Image"), System.Drawing.Image)
        Me.save_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(69, 30)
        Me.save_butt.Text = "ذخیره F5"
        Me.save_butt.ToolTipText = "ذخیره F5"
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.save_butt, Me.new_butt, Me.cancel_butt, Me.edit_butt, Me.ToolStripSeparator7, Me.delete_butt, Me.ToolStripSeparator2, Me.ToolStripSeparator4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(576, 33)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.TabStop = True
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'new_butt
        '
        Me.new_butt.ForeColor = System.Drawing.Color.Black
        Me.new_butt.Image = CType(resources.GetObject("new_butt.Image"), System.Drawing.Image)
        Me.new_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.new_butt.Name = "new_butt"
        Me.new_butt.Size = New System.Drawing.Size(63, 30)
        Me.new_butt.Text = "جدید F2"
        Me.new_butt.Visible = False
        '
        'cancel_butt
        '
        Me.cancel_butt.Image = CType(resources.GetObject("cancel_butt.Image"), System.Drawing.Image)
        Me.cancel_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cancel_butt.Name = "cancel_butt"
        Me.cancel_butt.Size = New System.Drawing.Size(77, 30)
        Me.cancel_butt.Text = "انصراف F6"
        Me.cancel_butt.ToolTipText = "لغو اطلاعاتی که هنوز ذخیره نشده اند"
        Me.cancel_butt.Visible = False
        '
        'edit_butt
        '
        Me.edit_butt.Image = CType(resources.GetObject("edit_butt.Image"), System.Drawing.Image)
        Me.edit_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.edit_butt.Name = "edit_butt"
        Me.edit_butt.Size = New System.Drawing.Size(69, 30)
        Me.edit_butt.Text = "اصلاح F3"
        Me.edit_butt.ToolTipText = "اصلاح اطلاعات F3"
        Me.edit_butt.Visible = False
        '
        'delete_butt
        '
        Me.delete_butt.Image = CType(resources.GetObject("delete_butt.Image"), System.Drawing.Image)
        Me.delete_butt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.delete_butt.Name = "delete_butt"
        Me.delete_butt.Size = New System.Drawing.Size(90, 30)
        Me.delete_butt.Text = "حذف ردیف F4"
        Me.delete_butt.ToolTipText = "اصلاح اطلاعات F3"
        Me.delete_butt.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 33)
        Me.ToolStripSeparator2.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 33)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label12)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Me.vam_sum_tb)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.aqsat_remain_sum_tb)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.txt_fname1)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.account_number_tb)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.Com_stt_acc)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.account_balance_tb)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox1.Controls.Add(DateLabel)
        Me.GroupBox1.Controls.Add(L_nameLabel)
        Me.GroupBox1.Controls.Add(Me.txt_lname)
        Me.GroupBox1.Controls.Add(SerialLabel)
        Me.GroupBox1.Controls.Add(Me.txt_ellat1)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(584, 358)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'vam_sum_tb
        '
        Me.vam_sum_tb.BackColor = System.Drawing.Color.LightSteelBlue
        Me.vam_sum_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "sum_vam", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.vam_sum_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.vam_sum_tb.Location = New System.Drawing.Point(263, 171)
        Me.vam_sum_tb.MaxLength = 50
        Me.vam_sum_tb.Name = "vam_sum_tb"
        Me.vam_sum_tb.ReadOnly = True
        Me.vam_sum_tb.Size = New System.Drawing.Size(175, 22)
        Me.vam_sum_tb.TabIndex = 631
        Me.vam_sum_tb.TabStop = False
        '
        'aqsat_remain_sum_tb
        '
        Me.aqsat_remain_sum_tb.BackColor = System.Drawing.Color.LightSteelBlue
        Me.aqsat_remain_sum_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "sum_aqsat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N0"))
        Me.aqsat_remain_sum_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.aqsat_remain_sum_tb.Location = New System.Drawing.Point(263, 143)
        Me.aqsat_remain_sum_tb.MaxLength = 50
        Me.aqsat_remain_sum_tb.Name = "aqsat_remain_sum_tb"
        Me.aqsat_remain_sum_tb.ReadOnly = True
        Me.aqsat_remain_sum_tb.Size = New System.Drawing.Size(175, 22)
        Me.aqsat_remain_sum_tb.TabIndex = 4
        Me.aqsat_remain_sum_tb.TabStop = False
        '
        'txt_fname1
        '
        Me.txt_fname1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txt_fname1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "f_name", True))
        Me.txt_fname1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_fname1.Location = New System.Drawing.Point(263, 30)
        Me.txt_fname1.MaxLength = 50
        Me.txt_fname1.Name = "txt_fname1"
        Me.txt_fname1.ReadOnly = True
        Me.txt_fname1.Size = New System.Drawing.Size(175, 22)
        Me.txt_fname1.TabIndex = 0
        Me.txt_fname1.TabStop = False
        '
        'account_number_tb
        '
        Me.account_number_tb.BackColor = System.Drawing.Color.LightSteelBlue
        Me.account_number_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "num", True))
        Me.account_number_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.account_number_tb.Location = New System.Drawing.Point(263, 86)
        Me.account_number_tb.MaxLength = 50
        Me.account_number_tb.Name = "account_number_tb"
        Me.account_number_tb.ReadOnly = True
        Me.account_number_tb.Size = New System.Drawing.Size(175, 22)
        Me.account_number_tb.TabIndex = 2
        Me.account_number_tb.TabStop = False
        '
        'Com_stt_acc
        '
        Me.Com_stt_acc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "st_account", True))
        Me.Com_stt_acc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_stt_acc.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Com_stt_acc.FormattingEnabled = True
        Me.Com_stt_acc.Items.AddRange(New Object() {"حساب باز", "حساب بسته ", "حساب معلق", "سایر موارد"})
        Me.Com_stt_acc.Location = New System.Drawing.Point(263, 224)
        Me.Com_stt_acc.Name = "Com_stt_acc"
        Me.Com_stt_acc.Size = New System.Drawing.Size(175, 22)
        Me.Com_stt_acc.TabIndex = 1
        '
        'account_balance_tb
        '
        Me.account_balance_tb.BackColor = System.Drawing.Color.LightSteelBlue
        Me.account_balance_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "acc_balance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N0"))
        Me.account_balance_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.account_balance_tb.Location = New System.Drawing.Point(263, 115)
        Me.account_balance_tb.MaxLength = 50
        Me.account_balance_tb.Name = "account_balance_tb"
        Me.account_balance_tb.ReadOnly = True
        Me.account_balance_tb.Size = New System.Drawing.Size(175, 22)
        Me.account_balance_tb.TabIndex = 3
        Me.account_balance_tb.TabStop = False
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "date_close", True))
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(263, 196)
        Me.MaskedTextBox1.Mask = "0000/99/99"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MaskedTextBox1.Size = New System.Drawing.Size(175, 22)
        Me.MaskedTextBox1.TabIndex = 0
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'txt_lname
        '
        Me.txt_lname.BackColor = System.Drawing.Color.LightSteelBlue
        Me.txt_lname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "l_name", True))
        Me.txt_lname.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_lname.Location = New System.Drawing.Point(263, 58)
        Me.txt_lname.MaxLength = 50
        Me.txt_lname.Name = "txt_lname"
        Me.txt_lname.ReadOnly = True
        Me.txt_lname.Size = New System.Drawing.Size(175, 22)
        Me.txt_lname.TabIndex = 1
        Me.txt_lname.TabStop = False
        '
        'txt_ellat1
        '
        Me.txt_ellat1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "ellat_close_acc", True))
        Me.txt_ellat1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt_ellat1.Location = New System.Drawing.Point(15, 252)
        Me.txt_ellat1.Multiline = True
        Me.txt_ellat1.Name = "txt_ellat1"
        Me.txt_ellat1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_ellat1.Size = New System.Drawing.Size(423, 58)
        Me.txt_ellat1.TabIndex = 2
        '
        'InfoTableAdapter
        '
        Me.InfoTableAdapter.ClearBeforeFill = True
        '
        'VamBindingSource
        '
        Me.VamBindingSource.DataMember = "vam"
        Me.VamBindingSource.DataSource = Me.Cyvoro
        '
        'VamTableAdapter
        '
        Me.VamTableAdapter.ClearBeforeFill = True
        '
        'AqsatBindingSource
        '
        Me.AqsatBindingSource.DataMember = "aqsat"
        Me.AqsatBindingSource.DataSource = Me.Cyvoro
        '
        'AqsatTableAdapter
        '
        Me.AqsatTableAdapter.ClearBeforeFill = True
        '
        'close_account
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(576, 403)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "close_account"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بستن حساب مشتری"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqsatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_fname1 As System.Windows.Forms.TextBox
    Friend WithEvents account_number_tb As System.Windows.Forms.TextBox
    Friend WithEvents Com_stt_acc As System.Windows.Forms.ComboBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txt_lname As System.Windows.Forms.TextBox
    Friend WithEvents txt_ellat1 As System.Windows.Forms.TextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents InfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoroTableAdapters.infoTableAdapter
    Friend WithEvents VamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VamTableAdapter As zaltatra.cyvoroTableAdapters.vamTableAdapter
    Friend WithEvents AqsatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AqsatTableAdapter As zaltatra.cyvoroTableAdapters.aqsatTableAdapter
    Friend WithEvents new_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents cancel_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents edit_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents delete_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents vam_sum_tb As System.Windows.Forms.TextBox
    Friend WithEvents aqsat_remain_sum_tb As System.Windows.Forms.TextBox
    Friend WithEvents account_balance_tb As System.Windows.Forms.TextBox

End Class
