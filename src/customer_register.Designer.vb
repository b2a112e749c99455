<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customer_register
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customer_register))
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim NumLabel As System.Windows.Forms.Label
        Dim F_nameLabel As System.Windows.Forms.Label
        Dim L_nameLabel As System.Windows.Forms.Label
        Dim Open_dateLabel As System.Windows.Forms.Label
        Dim Fa_nameLabel As System.Windows.Forms.Label
        Dim IdLabel As System.Windows.Forms.Label
        Dim B_dateLabel As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim AddLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.sahamLabel = New System.Windows.Forms.Label
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro = New zaltatra.cyvoro
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.F_nameTextBox = New System.Windows.Forms.TextBox
        Me.L_nameTextBox = New System.Windows.Forms.TextBox
        Me.Fa_nameTextBox = New System.Windows.Forms.TextBox
        Me.IdTextBox = New System.Windows.Forms.TextBox
        Me.TelTextBox = New System.Windows.Forms.TextBox
        Me.AddTextBox = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.m_1_1_3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.m_1_1_2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.m_1_1_1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.save_butt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cancel_butt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.print_button = New System.Windows.Forms.ToolStripDropDownButton
        Me.چهپساندازToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.لیستکلاعضاءToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.attach_butt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.send_sms_tb = New System.Windows.Forms.ToolStripDropDownButton
        Me.ارسالپیامکبهفردانتخابشدهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ارسالپیامکبهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.moeen_code = New System.Windows.Forms.TextBox
        Me.System_timeLabel1 = New System.Windows.Forms.Label
        Me.Operator_numLabel1 = New System.Windows.Forms.Label
        Me.System_dateLabel1 = New System.Windows.Forms.Label
        Me.group_moeen_name = New System.Windows.Forms.TextBox
        Me.st_acc = New System.Windows.Forms.Label
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ver_PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.tb_email = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.tb_p_code = New System.Windows.Forms.TextBox
        Me.tb_mobile = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.NumLabel1 = New System.Windows.Forms.TextBox
        Me.saham_mablaq = New System.Windows.Forms.MaskedTextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button5 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.StiReport1 = New Stimulsoft.Report.StiReport
        Me.InfoTableAdapter = New zaltatra.cyvoroTableAdapters.infoTableAdapter
        Me.VamTableAdapter = New zaltatra.cyvoroTableAdapters.vamTableAdapter
        Me.GivtakeTableAdapter = New zaltatra.cyvoroTableAdapters.givtakeTableAdapter
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.search_butt = New System.Windows.Forms.ToolStripButton
        Me.auto_change_pic_cb = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.help_cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.روشکاهشدادناندازهضمیمههاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.روشکارباتنظیماتهشدارهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.روشارسالپیامبهمشتریانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.نکاتتکمیلیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Label7 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        NumLabel = New System.Windows.Forms.Label
        F_nameLabel = New System.Windows.Forms.Label
        L_nameLabel = New System.Windows.Forms.Label
        Open_dateLabel = New System.Windows.Forms.Label
        Fa_nameLabel = New System.Windows.Forms.Label
        IdLabel = New System.Windows.Forms.Label
        B_dateLabel = New System.Windows.Forms.Label
        TelLabel = New System.Windows.Forms.Label
        AddLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ver_PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        Me.help_cmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        '
        'NumLabel
        '
        resources.ApplyResources(NumLabel, "NumLabel")
        NumLabel.Name = "NumLabel"
        '
        'F_nameLabel
        '
        resources.ApplyResources(F_nameLabel, "F_nameLabel")
        F_nameLabel.Name = "F_nameLabel"
        '
        'L_nameLabel
        '
        resources.ApplyResources(L_nameLabel, "L_nameLabel")
        L_nameLabel.Name = "L_nameLabel"
        '
        'Open_dateLabel
        '
        resources.ApplyResources(Open_dateLabel, "Open_dateLabel")
        Open_dateLabel.Name = "Open_dateLabel"
        '
        'Fa_nameLabel
        '
        resources.ApplyResources(Fa_nameLabel, "Fa_nameLabel")
        Fa_nameLabel.Name = "Fa_nameLabel"
        '
        'IdLabel
        '
        resources.ApplyResources(IdLabel, "IdLabel")
        IdLabel.Name = "IdLabel"
        '
        'B_dateLabel
        '
        resources.ApplyResources(B_dateLabel, "B_dateLabel")
        B_dateLabel.Name = "B_dateLabel"
        '
        'TelLabel
        '
        resources.ApplyResources(TelLabel, "TelLabel")
        TelLabel.Name = "TelLabel"
        '
        'AddLabel
        '
        resources.ApplyResources(AddLabel, "AddLabel")
        AddLabel.Name = "AddLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        '
        'Label12
        '
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'sahamLabel
        '
        resources.ApplyResources(Me.sahamLabel, "sahamLabel")
        Me.sahamLabel.Name = "sahamLabel"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "b_date", True))
        resources.ApplyResources(Me.MaskedTextBox2, "MaskedTextBox2")
        Me.MaskedTextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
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
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "open_date", True))
        resources.ApplyResources(Me.MaskedTextBox1, "MaskedTextBox1")
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'F_nameTextBox
        '
        Me.F_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "f_name", True))
        resources.ApplyResources(Me.F_nameTextBox, "F_nameTextBox")
        Me.F_nameTextBox.Name = "F_nameTextBox"
        '
        'L_nameTextBox
        '
        Me.L_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "l_name", True))
        resources.ApplyResources(Me.L_nameTextBox, "L_nameTextBox")
        Me.L_nameTextBox.Name = "L_nameTextBox"
        '
        'Fa_nameTextBox
        '
        Me.Fa_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "fa_name", True))
        resources.ApplyResources(Me.Fa_nameTextBox, "Fa_nameTextBox")
        Me.Fa_nameTextBox.Name = "Fa_nameTextBox"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "id", True))
        resources.ApplyResources(Me.IdTextBox, "IdTextBox")
        Me.IdTextBox.Name = "IdTextBox"
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "tel", True))
        resources.ApplyResources(Me.TelTextBox, "TelTextBox")
        Me.TelTextBox.Name = "TelTextBox"
        '
        'AddTextBox
        '
        Me.AddTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "add", True))
        resources.ApplyResources(Me.AddTextBox, "AddTextBox")
        Me.AddTextBox.Name = "AddTextBox"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.BindingSource = Me.InfoBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.CountItemFormat = "از {0}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator2, Me.m_1_1_3, Me.ToolStripSeparator1, Me.m_1_1_2, Me.ToolStripSeparator8, Me.m_1_1_1, Me.ToolStripSeparator2, Me.save_butt, Me.ToolStripSeparator3, Me.cancel_butt, Me.ToolStripSeparator4, Me.print_button, Me.ToolStripSeparator6, Me.attach_butt, Me.ToolStripSeparator7, Me.send_sms_tb, Me.ToolStripSeparator14, Me.ToolStripMenuItem1})
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.TabStop = True
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'm_1_1_3
        '
        resources.ApplyResources(Me.m_1_1_3, "m_1_1_3")
        Me.m_1_1_3.Name = "m_1_1_3"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'm_1_1_2
        '
        resources.ApplyResources(Me.m_1_1_2, "m_1_1_2")
        Me.m_1_1_2.Name = "m_1_1_2"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'm_1_1_1
        '
        resources.ApplyResources(Me.m_1_1_1, "m_1_1_1")
        Me.m_1_1_1.Name = "m_1_1_1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'save_butt
        '
        resources.ApplyResources(Me.save_butt, "save_butt")
        Me.save_butt.Name = "save_butt"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'cancel_butt
        '
        resources.ApplyResources(Me.cancel_butt, "cancel_butt")
        Me.cancel_butt.Name = "cancel_butt"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'print_button
        '
        Me.print_button.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.چهپساندازToolStripMenuItem, Me.لیستکلاعضاءToolStripMenuItem})
        resources.ApplyResources(Me.print_button, "print_button")
        Me.print_button.Name = "print_button"
        '
        'چهپساندازToolStripMenuItem
        '
        resources.ApplyResources(Me.چهپساندازToolStripMenuItem, "چهپساندازToolStripMenuItem")
        Me.چهپساندازToolStripMenuItem.Name = "چهپساندازToolStripMenuItem"
        Me.چهپساندازToolStripMenuItem.Tag = "7"
        '
        'لیستکلاعضاءToolStripMenuItem
        '
        resources.ApplyResources(Me.لیستکلاعضاءToolStripMenuItem, "لیستکلاعضاءToolStripMenuItem")
        Me.لیستکلاعضاءToolStripMenuItem.Name = "لیستکلاعضاءToolStripMenuItem"
        Me.لیستکلاعضاءToolStripMenuItem.Tag = "1"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'attach_butt
        '
        Me.attach_butt.Image = My.Resources.Resources.Book_openHS
        resources.ApplyResources(Me.attach_butt, "attach_butt")
        Me.attach_butt.Name = "attach_butt"
        Me.attach_butt.Tag = "5"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'send_sms_tb
        '
        Me.send_sms_tb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ارسالپیامکبهفردانتخابشدهToolStripMenuItem, Me.ارسالپیامکبهToolStripMenuItem, Me.ToolStripSeparator9})
        Me.send_sms_tb.Image = My.Resources.Resources.Book_openHS
        resources.ApplyResources(Me.send_sms_tb, "send_sms_tb")
        Me.send_sms_tb.Name = "send_sms_tb"
        '
        'ارسالپیامکبهفردانتخابشدهToolStripMenuItem
        '
        resources.ApplyResources(Me.ارسالپیامکبهفردانتخابشدهToolStripMenuItem, "ارسالپیامکبهفردانتخابشدهToolStripMenuItem")
        Me.ارسالپیامکبهفردانتخابشدهToolStripMenuItem.Name = "ارسالپیامکبهفردانتخابشدهToolStripMenuItem"
        Me.ارسالپیامکبهفردانتخابشدهToolStripMenuItem.Tag = "4"
        '
        'ارسالپیامکبهToolStripMenuItem
        '
        resources.ApplyResources(Me.ارسالپیامکبهToolStripMenuItem, "ارسالپیامکبهToolStripMenuItem")
        Me.ارسالپیامکبهToolStripMenuItem.Name = "ارسالپیامکبهToolStripMenuItem"
        Me.ارسالپیامکبهToolStripMenuItem.Tag = "4"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Tag = "1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.moeen_code)
        Me.Panel2.Controls.Add(Label12)
        Me.Panel2.Controls.Add(Me.System_timeLabel1)
        Me.Panel2.Controls.Add(Me.Operator_numLabel1)
        Me.Panel2.Controls.Add(Me.System_dateLabel1)
        Me.Panel2.Controls.Add(Label6)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'moeen_code
        '
        Me.moeen_code.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.moeen_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "group_code", True))
        Me.moeen_code.ForeColor = System.Drawing.Color.Maroon
        resources.ApplyResources(Me.moeen_code, "moeen_code")
        Me.moeen_code.Name = "moeen_code"
        Me.moeen_code.ReadOnly = True
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "system_time", True))
        resources.ApplyResources(Me.System_timeLabel1, "System_timeLabel1")
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_timeLabel1.Name = "System_timeLabel1"
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "user_name", True))
        resources.ApplyResources(Me.Operator_numLabel1, "Operator_numLabel1")
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "system_date", True))
        resources.ApplyResources(Me.System_dateLabel1, "System_dateLabel1")
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.System_dateLabel1.Name = "System_dateLabel1"
        '
        'group_moeen_name
        '
        Me.group_moeen_name.BackColor = System.Drawing.Color.Gainsboro
        Me.group_moeen_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "group_name", True))
        resources.ApplyResources(Me.group_moeen_name, "group_moeen_name")
        Me.group_moeen_name.Name = "group_moeen_name"
        Me.group_moeen_name.ReadOnly = True
        Me.group_moeen_name.TabStop = False
        '
        'st_acc
        '
        Me.st_acc.BackColor = System.Drawing.Color.LightPink
        Me.st_acc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st_acc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "st_account", True))
        resources.ApplyResources(Me.st_acc, "st_acc")
        Me.st_acc.Name = "st_acc"
        Me.st_acc.Tag = "3"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ver_PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Me.group_moeen_name)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.st_acc)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.tb_email)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.tb_p_code)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.tb_mobile)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.NumLabel1)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox1.Controls.Add(NumLabel)
        Me.GroupBox1.Controls.Add(AddLabel)
        Me.GroupBox1.Controls.Add(Me.AddTextBox)
        Me.GroupBox1.Controls.Add(Me.TelTextBox)
        Me.GroupBox1.Controls.Add(F_nameLabel)
        Me.GroupBox1.Controls.Add(TelLabel)
        Me.GroupBox1.Controls.Add(Me.F_nameTextBox)
        Me.GroupBox1.Controls.Add(B_dateLabel)
        Me.GroupBox1.Controls.Add(L_nameLabel)
        Me.GroupBox1.Controls.Add(Me.IdTextBox)
        Me.GroupBox1.Controls.Add(Me.L_nameTextBox)
        Me.GroupBox1.Controls.Add(IdLabel)
        Me.GroupBox1.Controls.Add(Open_dateLabel)
        Me.GroupBox1.Controls.Add(Me.Fa_nameTextBox)
        Me.GroupBox1.Controls.Add(Fa_nameLabel)
        Me.GroupBox1.Controls.Add(Me.saham_mablaq)
        Me.GroupBox1.Controls.Add(Me.sahamLabel)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ver_PictureBox1
        '
        resources.ApplyResources(Me.ver_PictureBox1, "ver_PictureBox1")
        Me.ver_PictureBox1.Name = "ver_PictureBox1"
        Me.ver_PictureBox1.TabStop = False
        Me.ver_PictureBox1.Tag = "2"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button6.FlatAppearance.BorderSize = 2
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.Name = "Button6"
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "saham_sarresid", True))
        resources.ApplyResources(Me.MaskedTextBox3, "MaskedTextBox3")
        Me.MaskedTextBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox3.HidePromptOnLeave = True
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.TabStop = False
        Me.MaskedTextBox3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.TabStop = False
        Me.Button2.Tag = "ComboBox1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.TabStop = False
        Me.Button1.Tag = "ComboBox2"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "job", True))
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4"), resources.GetString("ComboBox2.Items5"), resources.GetString("ComboBox2.Items6"), resources.GetString("ComboBox2.Items7"), resources.GetString("ComboBox2.Items8"), resources.GetString("ComboBox2.Items9"), resources.GetString("ComboBox2.Items10"), resources.GetString("ComboBox2.Items11"), resources.GetString("ComboBox2.Items12"), resources.GetString("ComboBox2.Items13"), resources.GetString("ComboBox2.Items14")})
        Me.ComboBox2.Name = "ComboBox2"
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "sex", True))
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'tb_email
        '
        Me.tb_email.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "desc", True))
        resources.ApplyResources(Me.tb_email, "tb_email")
        Me.tb_email.Name = "tb_email"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "melli_code", True))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'tb_p_code
        '
        Me.tb_p_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "p_code", True))
        resources.ApplyResources(Me.tb_p_code, "tb_p_code")
        Me.tb_p_code.Name = "tb_p_code"
        '
        'tb_mobile
        '
        Me.tb_mobile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "mobile", True))
        resources.ApplyResources(Me.tb_mobile, "tb_mobile")
        Me.tb_mobile.Name = "tb_mobile"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.TabStop = False
        Me.Button4.Tag = "2"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'NumLabel1
        '
        Me.NumLabel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "num", True))
        resources.ApplyResources(Me.NumLabel1, "NumLabel1")
        Me.NumLabel1.Name = "NumLabel1"
        Me.NumLabel1.ReadOnly = True
        Me.NumLabel1.TabStop = False
        '
        'saham_mablaq
        '
        Me.saham_mablaq.BackColor = System.Drawing.Color.White
        Me.saham_mablaq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "saham_mablaq", True))
        resources.ApplyResources(Me.saham_mablaq, "saham_mablaq")
        Me.saham_mablaq.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.saham_mablaq.HidePromptOnLeave = True
        Me.saham_mablaq.Name = "saham_mablaq"
        Me.saham_mablaq.TabStop = False
        Me.saham_mablaq.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'StiReport1
        '
        Me.StiReport1.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.StiReport1.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.StiReport1.ReportAlias = "Report"
        Me.StiReport1.ReportGuid = "9b984068455a47549b455768d999dc69"
        Me.StiReport1.ReportName = "Report"
        Me.StiReport1.ReportSource = Nothing
        Me.StiReport1.ReportUnit = Stimulsoft.Report.StiReportUnitType.Centimeters
        Me.StiReport1.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.StiReport1.UseProgressInThread = False
        '
        'InfoTableAdapter
        '
        Me.InfoTableAdapter.ClearBeforeFill = True
        '
        'VamTableAdapter
        '
        Me.VamTableAdapter.ClearBeforeFill = True
        '
        'GivtakeTableAdapter
        '
        Me.GivtakeTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        resources.ApplyResources(Me.BindingNavigator2, "BindingNavigator2")
        Me.BindingNavigator2.BindingSource = Me.InfoBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator2.CountItemFormat = " از  {0}"
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator10, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator3, Me.ToolStripLabel3, Me.ToolStripSeparator12, Me.ToolStripButton2, Me.ToolStripSeparator13, Me.ToolStripButton3, Me.ToolStripSeparator11, Me.search_butt})
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorCountItem
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'BindingNavigatorMoveFirstItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        '
        'ToolStripLabel3
        '
        resources.ApplyResources(Me.ToolStripLabel3, "ToolStripLabel3")
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'ToolStripButton2
        '
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Image = My.Resources.Resources.book1
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        'ToolStripButton3
        '
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Image = My.Resources.Resources.report
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'search_butt
        '
        Me.search_butt.Image = My.Resources.Resources.ActualSizeHS
        resources.ApplyResources(Me.search_butt, "search_butt")
        Me.search_butt.Name = "search_butt"
        Me.search_butt.Tag = "10"
        '
        'auto_change_pic_cb
        '
        resources.ApplyResources(Me.auto_change_pic_cb, "auto_change_pic_cb")
        Me.auto_change_pic_cb.BackColor = System.Drawing.Color.Transparent
        Me.auto_change_pic_cb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.auto_change_pic_cb.Name = "auto_change_pic_cb"
        Me.auto_change_pic_cb.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 700
        '
        'help_cmenu
        '
        Me.help_cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem, Me.روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem, Me.روشکاهشدادناندازهضمیمههاToolStripMenuItem, Me.ToolStripSeparator5, Me.روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem, Me.روشکارباتنظیماتهشدارهاToolStripMenuItem, Me.روشارسالپیامبهمشتریانToolStripMenuItem, Me.روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem, Me.ToolStripSeparator16, Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem, Me.نکاتتکمیلیToolStripMenuItem, Me.ToolStripSeparator15})
        Me.help_cmenu.Name = "help_cmenu"
        Me.help_cmenu.ShowImageMargin = False
        resources.ApplyResources(Me.help_cmenu, "help_cmenu")
        '
        'روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem
        '
        Me.روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem.Name = "روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem"
        resources.ApplyResources(Me.روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem, "روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem")
        '
        'روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem
        '
        Me.روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem.Name = "روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem"
        resources.ApplyResources(Me.روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem, "روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem")
        '
        'روشکاهشدادناندازهضمیمههاToolStripMenuItem
        '
        Me.روشکاهشدادناندازهضمیمههاToolStripMenuItem.Name = "روشکاهشدادناندازهضمیمههاToolStripMenuItem"
        resources.ApplyResources(Me.روشکاهشدادناندازهضمیمههاToolStripMenuItem, "روشکاهشدادناندازهضمیمههاToolStripMenuItem")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem
        '
        Me.روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem.Name = "روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem"
        resources.ApplyResources(Me.روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem, "روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem")
        '
        'روشکارباتنظیماتهشدارهاToolStripMenuItem
        '
        Me.روشکارباتنظیماتهشدارهاToolStripMenuItem.Name = "روشکارباتنظیماتهشدارهاToolStripMenuItem"
        resources.ApplyResources(Me.روشکارباتنظیماتهشدارهاToolStripMenuItem, "روشکارباتنظیماتهشدارهاToolStripMenuItem")
        '
        'روشارسالپیامبهمشتریانToolStripMenuItem
        '
        Me.روشارسالپیامبهمشتریانToolStripMenuItem.Name = "روشارسالپیامبهمشتریانToolStripMenuItem"
        resources.ApplyResources(Me.روشارسالپیامبهمشتریانToolStripMenuItem, "روشارسالپیامبهمشتریانToolStripMenuItem")
        '
        'روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem
        '
        Me.روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem.Name = "روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem"
        resources.ApplyResources(Me.روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem, "روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem")
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem
        '
        Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem.Name = "روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem"
        resources.ApplyResources(Me.روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem, "روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem")
        '
        'نکاتتکمیلیToolStripMenuItem
        '
        Me.نکاتتکمیلیToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.نکاتتکمیلیToolStripMenuItem.Name = "نکاتتکمیلیToolStripMenuItem"
        resources.ApplyResources(Me.نکاتتکمیلیToolStripMenuItem, "نکاتتکمیلیToolStripMenuItem")
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'customer_register
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.auto_change_pic_cb)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BindingNavigator2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "customer_register"
        Me.ShowIcon = False
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ver_PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.help_cmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_1_1_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_1_1_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents InfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoroTableAdapters.infoTableAdapter
    Friend WithEvents F_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents L_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fa_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents print_button As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents چهپساندازToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لیستکلاعضاءToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_1_1_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumLabel1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tb_email As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents tb_p_code As System.Windows.Forms.TextBox
    Friend WithEvents tb_mobile As System.Windows.Forms.TextBox
    Friend WithEvents VamTableAdapter As zaltatra.cyvoroTableAdapters.vamTableAdapter
    Friend WithEvents group_moeen_name As System.Windows.Forms.TextBox
    Friend WithEvents moeen_code As System.Windows.Forms.TextBox
    Friend WithEvents GivtakeTableAdapter As zaltatra.cyvoroTableAdapters.givtakeTableAdapter
    Friend WithEvents StiReport1 As Stimulsoft.Report.StiReport
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents st_acc As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents attach_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents send_sms_tb As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ارسالپیامکبهفردانتخابشدهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ارسالپیامکبهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents saham_mablaq As System.Windows.Forms.MaskedTextBox
    Friend WithEvents sahamLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents auto_change_pic_cb As System.Windows.Forms.CheckBox
    Friend WithEvents search_butt As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ver_PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents help_cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents روشواردکردناطلاعاتاعضادربرنامهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشثبتضمیمهمثلعکسوبرایهریکازاعضاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشکاهشدادناندازهضمیمههاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents روشچاپلیستاعضاودفترچهپساندازToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشکارباتنظیماتهشدارهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشارسالپیامبهمشتریانToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشجستجوکردناطلاعاتبراساسآیتمدلخواهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents نکاتتکمیلیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشتنظیمکردنعناوینهاوستونهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
