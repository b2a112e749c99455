<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_request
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
        Dim Request_dateLabel As System.Windows.Forms.Label
        Dim Account_numLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim MandehLabel As System.Windows.Forms.Label
        Dim Avg_mablaqLabel As System.Windows.Forms.Label
        Dim CashLabel As System.Windows.Forms.Label
        Dim Paid_statusLabel As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Cyvoro = New zaltatra.cyvoro
        Me.Vam_requestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vam_requestTableAdapter = New zaltatra.cyvoroTableAdapters.vam_requestTableAdapter
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.request_date_tb = New System.Windows.Forms.MaskedTextBox
        Me.account_num_tb = New System.Windows.Forms.TextBox
        Me.name_tb = New System.Windows.Forms.TextBox
        Me.mandeh_tb = New C1.Win.C1Input.C1TextBox
        Me.avg_mablaq_tb = New C1.Win.C1Input.C1TextBox
        Me.cash_tb = New C1.Win.C1Input.C1TextBox
        Me.paid_status_tb = New System.Windows.Forms.TextBox
        Me.desc = New System.Windows.Forms.TextBox
        Me.Operator_numLabel1 = New System.Windows.Forms.Label
        Me.System_dateLabel1 = New System.Windows.Forms.Label
        Me.System_timeLabel1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.m_3_1_3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.m_3_1_2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.m_3_1_1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.save_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cancel_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.print_button = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.search_button = New System.Windows.Forms.ToolStripButton
        Me.Button8 = New System.Windows.Forms.Button
        NumLabel = New System.Windows.Forms.Label
        Request_dateLabel = New System.Windows.Forms.Label
        Account_numLabel = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        MandehLabel = New System.Windows.Forms.Label
        Avg_mablaqLabel = New System.Windows.Forms.Label
        CashLabel = New System.Windows.Forms.Label
        Paid_statusLabel = New System.Windows.Forms.Label
        DescLabel = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vam_requestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.BackColor = System.Drawing.Color.Transparent
        NumLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        NumLabel.Location = New System.Drawing.Point(520, 10)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(70, 14)
        NumLabel.TabIndex = 568
        NumLabel.Text = "شماره تقاضا:"
        '
        'Request_dateLabel
        '
        Request_dateLabel.AutoSize = True
        Request_dateLabel.BackColor = System.Drawing.Color.Transparent
        Request_dateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Request_dateLabel.Location = New System.Drawing.Point(225, 10)
        Request_dateLabel.Name = "Request_dateLabel"
        Request_dateLabel.Size = New System.Drawing.Size(66, 14)
        Request_dateLabel.TabIndex = 569
        Request_dateLabel.Text = "تاریخ تقاضا:"
        '
        'Account_numLabel
        '
        Account_numLabel.AutoSize = True
        Account_numLabel.BackColor = System.Drawing.Color.Transparent
        Account_numLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Account_numLabel.Location = New System.Drawing.Point(520, 40)
        Account_numLabel.Name = "Account_numLabel"
        Account_numLabel.Size = New System.Drawing.Size(66, 14)
        Account_numLabel.TabIndex = 570
        Account_numLabel.Text = "شماره حساب:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.BackColor = System.Drawing.Color.Transparent
        NameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        NameLabel.Location = New System.Drawing.Point(225, 40)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(100, 14)
        NameLabel.TabIndex = 571
        NameLabel.Text = "نام و نام خانوادگی:"
        '
        'MandehLabel
        '
        MandehLabel.AutoSize = True
        MandehLabel.BackColor = System.Drawing.Color.Transparent
        MandehLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        MandehLabel.Location = New System.Drawing.Point(520, 70)
        MandehLabel.Name = "MandehLabel"
        MandehLabel.Size = New System.Drawing.Size(70, 14)
        MandehLabel.TabIndex = 572
        MandehLabel.Text = "مانده حساب:"
        '
        'Avg_mablaqLabel
        '
        Avg_mablaqLabel.AutoSize = True
        Avg_mablaqLabel.BackColor = System.Drawing.Color.Transparent
        Avg_mablaqLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Avg_mablaqLabel.Location = New System.Drawing.Point(225, 70)
        Avg_mablaqLabel.Name = "Avg_mablaqLabel"
        Avg_mablaqLabel.Size = New System.Drawing.Size(90, 14)
        Avg_mablaqLabel.TabIndex = 573
        Avg_mablaqLabel.Text = "میانگین حساب:"
        '
        'CashLabel
        '
        CashLabel.AutoSize = True
        CashLabel.BackColor = System.Drawing.Color.Transparent
        CashLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        CashLabel.Location = New System.Drawing.Point(520, 100)
        CashLabel.Name = "CashLabel"
        CashLabel.Size = New System.Drawing.Size(90, 14)
        CashLabel.TabIndex = 574
        CashLabel.Text = "مبلغ درخواستی:"
        '
        'Paid_statusLabel
        '
        Paid_statusLabel.AutoSize = True
        Paid_statusLabel.BackColor = System.Drawing.Color.Transparent
        Paid_statusLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Paid_statusLabel.Location = New System.Drawing.Point(225, 100)
        Paid_statusLabel.Name = "Paid_statusLabel"
        Paid_statusLabel.Size = New System.Drawing.Size(80, 14)
        Paid_statusLabel.TabIndex = 575
        Paid_statusLabel.Text = "وضعیت تقاضا:"
        '
        'DescLabel
        '
        DescLabel.AutoSize = True
        DescLabel.BackColor = System.Drawing.Color.Transparent
        DescLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DescLabel.Location = New System.Drawing.Point(520, 130)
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
        Label10.Location = New System.Drawing.Point(330, 40)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(14, 14)
        Label10.TabIndex = 670
        Label10.Text = "*"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label11.ForeColor = System.Drawing.Color.Maroon
        Label11.Location = New System.Drawing.Point(330, 100)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(14, 14)
        Label11.TabIndex = 671
        Label11.Text = "*"
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vam_requestBindingSource
        '
        Me.Vam_requestBindingSource.DataMember = "vam_request"
        Me.Vam_requestBindingSource.DataSource = Me.Cyvoro
        '
        'Vam_requestTableAdapter
        '
        Me.Vam_requestTableAdapter.ClearBeforeFill = True
        '
        'Panel3
        '
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Label10)
        Me.Panel3.Controls.Add(Label11)
        Me.Panel3.Controls.Add(Me.System_timeLabel1)
        Me.Panel3.Controls.Add(Me.System_dateLabel1)
        Me.Panel3.Controls.Add(Me.Operator_numLabel1)
        Me.Panel3.Controls.Add(Me.desc)
        Me.Panel3.Controls.Add(Me.paid_status_tb)
        Me.Panel3.Controls.Add(Me.cash_tb)
        Me.Panel3.Controls.Add(Me.avg_mablaq_tb)
        Me.Panel3.Controls.Add(Me.mandeh_tb)
        Me.Panel3.Controls.Add(Me.name_tb)
        Me.Panel3.Controls.Add(Me.account_num_tb)
        Me.Panel3.Controls.Add(Me.request_date_tb)
        Me.Panel3.Controls.Add(Me.NumTextBox)
        Me.Panel3.Controls.Add(DescLabel)
        Me.Panel3.Controls.Add(Paid_statusLabel)
        Me.Panel3.Controls.Add(CashLabel)
        Me.Panel3.Controls.Add(Avg_mablaqLabel)
        Me.Panel3.Controls.Add(MandehLabel)
        Me.Panel3.Controls.Add(NameLabel)
        Me.Panel3.Controls.Add(Account_numLabel)
        Me.Panel3.Controls.Add(Request_dateLabel)
        Me.Panel3.Controls.Add(NumLabel)
        Me.Panel3.Location = New System.Drawing.Point(6, 41)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(618, 185)
        Me.Panel3.TabIndex = 0
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "num", True))
        Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumTextBox.Location = New System.Drawing.Point(390, 6)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(125, 23)
        Me.NumTextBox.TabIndex = 0
        Me.NumTextBox.TabStop = False
        '
        'request_date_tb
        '
        Me.request_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "request_date", True))
        Me.request_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.request_date_tb.Location = New System.Drawing.Point(95, 7)
        Me.request_date_tb.Mask = "0000/00/00"
        Me.request_date_tb.Name = "request_date_tb"
        Me.request_date_tb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.request_date_tb.Size = New System.Drawing.Size(125, 22)
        Me.request_date_tb.TabIndex = 1
        Me.request_date_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'account_num_tb
        '
        Me.account_num_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "account_num", True))
        Me.account_num_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.account_num_tb.Location = New System.Drawing.Point(390, 37)
        Me.account_num_tb.Name = "account_num_tb"
        Me.account_num_tb.Size = New System.Drawing.Size(125, 22)
        Me.account_num_tb.TabIndex = 2
        '
        'name_tb
        '
        Me.name_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.name_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "name", True))
        Me.name_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.name_tb.Location = New System.Drawing.Point(10, 37)
        Me.name_tb.Name = "name_tb"
        Me.name_tb.ReadOnly = True
        Me.name_tb.Size = New System.Drawing.Size(210, 22)
        Me.name_tb.TabIndex = 3
        Me.name_tb.TabStop = False
        '
        'mandeh_tb
        '
        Me.mandeh_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.mandeh_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Vam_requestBindingSource, "mandeh", True))
        Me.mandeh_tb.DataType = GetType(Double)
        Me.mandeh_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mandeh_tb.Location = New System.Drawing.Point(390, 67)
        Me.mandeh_tb.Name = "mandeh_tb"
        Me.mandeh_tb.ReadOnly = True
        Me.mandeh_tb.Size = New System.Drawing.Size(125, 23)
        Me.mandeh_tb.TabIndex = 4
        Me.mandeh_tb.TabStop = False
        '
        'avg_mablaq_tb
        '
        Me.avg_mablaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Vam_requestBindingSource, "avg_mablaq", True))
        Me.avg_mablaq_tb.DataType = GetType(Double)
        Me.avg_mablaq_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.avg_mablaq_tb.Location = New System.Drawing.Point(10, 67)
        Me.avg_mablaq_tb.Name = "avg_mablaq_tb"
        Me.avg_mablaq_tb.Size = New System.Drawing.Size(210, 23)
        Me.avg_mablaq_tb.TabIndex = 5
        '
        'cash_tb
        '
        Me.cash_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Vam_requestBindingSource, "cash", True))
        Me.cash_tb.DataType = GetType(Double)
        Me.cash_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cash_tb.Location = New System.Drawing.Point(390, 97)
        Me.cash_tb.Name = "cash_tb"
        Me.cash_tb.Size = New System.Drawing.Size(125, 23)
        Me.cash_tb.TabIndex = 6
        '
        'paid_status_tb
        '
        Me.paid_status_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.paid_status_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "paid_status", True))
        Me.paid_status_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.paid_status_tb.Location = New System.Drawing.Point(10, 97)
        Me.paid_status_tb.Name = "paid_status_tb"
        Me.paid_status_tb.ReadOnly = True
        Me.paid_status_tb.Size = New System.Drawing.Size(210, 22)
        Me.paid_status_tb.TabIndex = 7
        Me.paid_status_tb.TabStop = False
        '
        'desc
        '
        Me.desc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "descc", True))
        Me.desc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.desc.Location = New System.Drawing.Point(10, 127)
        Me.desc.MaxLength = 250
        Me.desc.Name = "desc"
        Me.desc.Size = New System.Drawing.Size(505, 22)
        Me.desc.TabIndex = 8
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "user_name", True))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.Gray
        Me.Operator_numLabel1.Location = New System.Drawing.Point(400, 160)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(115, 16)
        Me.Operator_numLabel1.TabIndex = 590
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "system_date", True))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.Gray
        Me.System_dateLabel1.Location = New System.Drawing.Point(250, 160)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(100, 16)
        Me.System_dateLabel1.TabIndex = 591
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Vam_requestBindingSource, "system_time", True))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.Gray
        Me.System_timeLabel1.Location = New System.Drawing.Point(120, 160)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(100, 16)
        Me.System_timeLabel1.TabIndex = 592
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
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 232)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DataGridView1.Size = New System.Drawing.Size(618, 230)
        Me.DataGridView1.TabIndex = 2
        Me.DataGridView1.TabStop = False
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
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_3_1_3, Me.ToolStripSeparator1, Me.m_3_1_2, Me.ToolStripSeparator2, Me.m_3_1_1, Me.ToolStripSeparator9, Me.save_button, Me.ToolStripSeparator3, Me.cancel_button, Me.ToolStripSeparator4, Me.print_button, Me.ToolStripSeparator5, Me.search_button})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(630, 34)
        Me.BindingNavigator1.TabIndex = 4
        '
        'm_3_1_3
        '
        Me.m_3_1_3.Name = "m_3_1_3"
        Me.m_3_1_3.Size = New System.Drawing.Size(95, 31)
        Me.m_3_1_3.Text = "تقاضای جدید F2"
        Me.m_3_1_3.ToolTipText = "ثبت اطلاعات جدید"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'm_3_1_2
        '
        Me.m_3_1_2.Name = "m_3_1_2"
        Me.m_3_1_2.Size = New System.Drawing.Size(69, 31)
        Me.m_3_1_2.Text = "اصلاح F3"
        Me.m_3_1_2.ToolTipText = "اصلاح اطلاعات تقاضای انتخاب شده"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 34)
        '
        'm_3_1_1
        '
        Me.m_3_1_1.Name = "m_3_1_1"
        Me.m_3_1_1.Size = New System.Drawing.Size(63, 31)
        Me.m_3_1_1.Text = "حذف F4"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 34)
        '
        'save_button
        '
        Me.save_button.Enabled = False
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
        Me.print_button.Name = "print_button"
        Me.print_button.Size = New System.Drawing.Size(89, 31)
        Me.print_button.Text = "چاپ لیست F7"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 34)
        '
        'search_button
        '
        Me.search_button.Name = "search_button"
        Me.search_button.Size = New System.Drawing.Size(75, 31)
        Me.search_button.Text = "جستجو F9"
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(553, 196)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 28)
        Me.Button8.TabIndex = 836
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'vam_request
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(630, 470)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "vam_request"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت تقاضای وام"
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vam_requestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Vam_requestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vam_requestTableAdapter As zaltatra.cyvoroTableAdapters.vam_requestTableAdapter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents request_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents account_num_tb As System.Windows.Forms.TextBox
    Friend WithEvents name_tb As System.Windows.Forms.TextBox
    Friend WithEvents mandeh_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents avg_mablaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents cash_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents paid_status_tb As System.Windows.Forms.TextBox
    Friend WithEvents desc As System.Windows.Forms.TextBox
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents m_3_1_3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_1_2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_3_1_1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents save_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cancel_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents print_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents search_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
