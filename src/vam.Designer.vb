<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Cyvoro = New zaltatra.cyvoro
        Me.VamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VamTableAdapter = New zaltatra.cyvoroTableAdapters.vamTableAdapter
        Me.Vam_typeTableAdapter = New zaltatra.cyvoroTableAdapters.vam_typeTableAdapter
        Me.Vam_requestTableAdapter = New zaltatra.cyvoroTableAdapters.vam_requestTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.datee_tb = New System.Windows.Forms.MaskedTextBox
        Me.request_number_tb = New System.Windows.Forms.TextBox
        Me.account_num_tb = New System.Windows.Forms.TextBox
        Me.customer_name_tb = New System.Windows.Forms.TextBox
        Me.vam_type_cb = New System.Windows.Forms.ComboBox
        Me.karmozd_percent_tb = New C1.Win.C1Input.C1TextBox
        Me.vam_mablaq_tb = New C1.Win.C1Input.C1TextBox
        Me.karmozd_amount_tb = New C1.Win.C1Input.C1TextBox
        Me.karmozd_take_type_cb = New System.Windows.Forms.ComboBox
        Me.varizi_vam_mablaq_tb = New C1.Win.C1Input.C1TextBox
        Me.aqsat_tedad_tb = New System.Windows.Forms.TextBox
        Me.sarresid_inteval_cb = New System.Windows.Forms.ComboBox
        Me.first_saresid_tb = New System.Windows.Forms.MaskedTextBox
        Me.first_qest_mablaq_tb = New C1.Win.C1Input.C1TextBox
        Me.aqsat_mablaq_tb = New C1.Win.C1Input.C1TextBox
        Me.per_qest_karmozd_tb = New C1.Win.C1Input.C1TextBox
        Me.per_qest_mablaq_tb = New C1.Win.C1Input.C1TextBox
        Me.vam_status_tb = New System.Windows.Forms.TextBox
        Me.sandoq_name = New System.Windows.Forms.TextBox
        Me.sandoq_code = New System.Windows.Forms.TextBox
        Me.desc = New System.Windows.Forms.TextBox
        Me.sanad_numm_lbl = New System.Windows.Forms.Label
        Me.sanad_numm_variz_lbl = New System.Windows.Forms.Label
        Me.Operator_numLabel1 = New System.Windows.Forms.Label
        Me.System_dateLabel1 = New System.Windows.Forms.Label
        Me.System_timeLabel1 = New System.Windows.Forms.Label
        Me.aqsat_grid = New System.Windows.Forms.DataGridView
        Me.save_button = New System.Windows.Forms.Button
        Me.cancel_button = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.action_type_lbl = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.karmozd_percent_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vam_mablaq_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.karmozd_amount_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.varizi_vam_mablaq_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.first_qest_mablaq_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aqsat_mablaq_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.per_qest_karmozd_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.per_qest_mablaq_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aqsat_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label1.Location = New System.Drawing.Point(520, 11)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(90, 14)
        Label1.TabIndex = 600
        Label1.Text = "شماره وام:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(225, 11)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(90, 14)
        Label2.TabIndex = 601
        Label2.Text = "تاریخ پرداخت:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label3.Location = New System.Drawing.Point(520, 41)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(90, 14)
        Label3.TabIndex = 602
        Label3.Text = "شماره تقاضا:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label4.Location = New System.Drawing.Point(225, 41)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(90, 14)
        Label4.TabIndex = 603
        Label4.Text = "شماره حساب:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label5.Location = New System.Drawing.Point(520, 71)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(90, 14)
        Label5.TabIndex = 604
        Label5.Text = "نام وام گیرنده:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label6.Location = New System.Drawing.Point(520, 101)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(90, 14)
        Label6.TabIndex = 605
        Label6.Text = "نوع وام:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label7.Location = New System.Drawing.Point(225, 101)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(90, 14)
        Label7.TabIndex = 606
        Label7.Text = "درصد کارمزد:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label8.Location = New System.Drawing.Point(520, 131)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(90, 14)
        Label8.TabIndex = 607
        Label8.Text = "مبلغ وام:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label9.Location = New System.Drawing.Point(225, 131)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(90, 14)
        Label9.TabIndex = 608
        Label9.Text = "مبلغ کارمزد:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label10.Location = New System.Drawing.Point(520, 161)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(90, 14)
        Label10.TabIndex = 609
        Label10.Text = "نحوه دریافت کارمزد:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label11.Location = New System.Drawing.Point(225, 161)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(90, 14)
        Label11.TabIndex = 610
        Label11.Text = "واریزی به حساب:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label12.Location = New System.Drawing.Point(520, 191)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(90, 14)
        Label12.TabIndex = 611
        Label12.Text = "تعداد اقساط:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label13.Location = New System.Drawing.Point(225, 191)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(90, 14)
        Label13.TabIndex = 612
        Label13.Text = "فاصله اقساط:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label14.Location = New System.Drawing.Point(520, 221)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(90, 14)
        Label14.TabIndex = 613
        Label14.Text = "سررسید قسط اول:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label15.Location = New System.Drawing.Point(225, 221)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(90, 14)
        Label15.TabIndex = 614
        Label15.Text = "مبلغ قسط اول:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label16.Location = New System.Drawing.Point(520, 251)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(90, 14)
        Label16.TabIndex = 615
        Label16.Text = "مبلغ هر قسط:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label17.Location = New System.Drawing.Point(225, 251)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(90, 14)
        Label17.TabIndex = 616
        Label17.Text = "کارمزد هر قسط:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label18.Location = New System.Drawing.Point(520, 281)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(90, 14)
        Label18.TabIndex = 617
        Label18.Text = "اصل هر قسط:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label19.Location = New System.Drawing.Point(225, 281)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(90, 14)
        Label19.TabIndex = 618
        Label19.Text = "وضعیت وام:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label20.Location = New System.Drawing.Point(520, 311)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(90, 14)
        Label20.TabIndex = 619
        Label20.Text = "صندوق:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label21.Location = New System.Drawing.Point(225, 311)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(90, 14)
        Label21.TabIndex = 620
        Label21.Text = "کد صندوق:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label22.Location = New System.Drawing.Point(520, 341)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(90, 14)
        Label22.TabIndex = 621
        Label22.Text = "توضیحات:"
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Vam_typeTableAdapter
        '
        Me.Vam_typeTableAdapter.ClearBeforeFill = True
        '
        'Vam_requestTableAdapter
        '
        Me.Vam_requestTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.System_timeLabel1)
        Me.Panel1.Controls.Add(Me.System_dateLabel1)
        Me.Panel1.Controls.Add(Me.Operator_numLabel1)
        Me.Panel1.Controls.Add(Me.sanad_numm_variz_lbl)
        Me.Panel1.Controls.Add(Me.sanad_numm_lbl)
        Me.Panel1.Controls.Add(Me.desc)
        Me.Panel1.Controls.Add(Me.sandoq_code)
        Me.Panel1.Controls.Add(Me.sandoq_name)
        Me.Panel1.Controls.Add(Me.vam_status_tb)
        Me.Panel1.Controls.Add(Me.per_qest_mablaq_tb)
        Me.Panel1.Controls.Add(Me.per_qest_karmozd_tb)
        Me.Panel1.Controls.Add(Me.aqsat_mablaq_tb)
        Me.Panel1.Controls.Add(Me.first_qest_mablaq_tb)
        Me.Panel1.Controls.Add(Me.first_saresid_tb)
        Me.Panel1.Controls.Add(Me.sarresid_inteval_cb)
        Me.Panel1.Controls.Add(Me.aqsat_tedad_tb)
        Me.Panel1.Controls.Add(Me.varizi_vam_mablaq_tb)
        Me.Panel1.Controls.Add(Me.karmozd_take_type_cb)
        Me.Panel1.Controls.Add(Me.karmozd_amount_tb)
        Me.Panel1.Controls.Add(Me.vam_mablaq_tb)
        Me.Panel1.Controls.Add(Me.karmozd_percent_tb)
        Me.Panel1.Controls.Add(Me.vam_type_cb)
        Me.Panel1.Controls.Add(Me.customer_name_tb)
        Me.Panel1.Controls.Add(Me.account_num_tb)
        Me.Panel1.Controls.Add(Me.request_number_tb)
        Me.Panel1.Controls.Add(Me.datee_tb)
        Me.Panel1.Controls.Add(Me.NumTextBox)
        Me.Panel1.Controls.Add(Label22)
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(618, 390)
        Me.Panel1.TabIndex = 0
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "num", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.NumTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NumTextBox.Location = New System.Drawing.Point(390, 8)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(125, 22)
        Me.NumTextBox.TabIndex = 0
        Me.NumTextBox.TabStop = False
        '
        'datee_tb
        '
        Me.datee_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "datee", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.datee_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.datee_tb.Location = New System.Drawing.Point(95, 8)
        Me.datee_tb.Mask = "0000/00/00"
        Me.datee_tb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.datee_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.datee_tb.Name = "datee_tb"
        Me.datee_tb.Size = New System.Drawing.Size(125, 22)
        Me.datee_tb.TabIndex = 1
        '
        'request_number_tb
        '
        Me.request_number_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.request_number_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "request_number", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.request_number_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.request_number_tb.Location = New System.Drawing.Point(390, 38)
        Me.request_number_tb.Name = "request_number_tb"
        Me.request_number_tb.ReadOnly = True
        Me.request_number_tb.Size = New System.Drawing.Size(125, 22)
        Me.request_number_tb.TabIndex = 2
        Me.request_number_tb.TabStop = False
        '
        'account_num_tb
        '
        Me.account_num_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.account_num_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "customer_account_num", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.account_num_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.account_num_tb.Location = New System.Drawing.Point(95, 38)
        Me.account_num_tb.Name = "account_num_tb"
        Me.account_num_tb.ReadOnly = True
        Me.account_num_tb.Size = New System.Drawing.Size(125, 22)
        Me.account_num_tb.TabIndex = 3
        Me.account_num_tb.TabStop = False
        '
        'customer_name_tb
        '
        Me.customer_name_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.customer_name_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "customer_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.customer_name_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.customer_name_tb.Location = New System.Drawing.Point(95, 68)
        Me.customer_name_tb.Name = "customer_name_tb"
        Me.customer_name_tb.ReadOnly = True
        Me.customer_name_tb.Size = New System.Drawing.Size(420, 22)
        Me.customer_name_tb.TabIndex = 4
        Me.customer_name_tb.TabStop = False
        '
        'vam_type_cb
        '
        Me.vam_type_cb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.vam_type_cb.FormattingEnabled = True
Me.vam_type_cb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.vam_type_cb.Location = New System.Drawing.Point(390, 98)
        Me.vam_type_cb.Name = "vam_type_cb"
        Me.vam_type_cb.Size = New System.Drawing.Size(125, 22)
        Me.vam_type_cb.TabIndex = 5
        '
        'karmozd_percent_tb
        '
        Me.karmozd_percent_tb.DataType = GetType(Double)
        Me.karmozd_percent_tb.DisplayFormat.CustomFormat = "N0"
        Me.karmozd_percent_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.karmozd_percent_tb.NullText = "0"
Me.karmozd_percent_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.karmozd_percent_tb.Location = New System.Drawing.Point(95, 98)
        Me.karmozd_percent_tb.Name = "karmozd_percent_tb"
        Me.karmozd_percent_tb.Size = New System.Drawing.Size(125, 22)
        Me.karmozd_percent_tb.TabIndex = 6
        '
        'vam_mablaq_tb
        '
        Me.vam_mablaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VamBindingSource, "vam_mablaq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.vam_mablaq_tb.DataType = GetType(Double)
        Me.vam_mablaq_tb.DisplayFormat.CustomFormat = "N0"
        Me.vam_mablaq_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.vam_mablaq_tb.NullText = "0"
Me.vam_mablaq_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.vam_mablaq_tb.Location = New System.Drawing.Point(390, 128)
        Me.vam_mablaq_tb.Name = "vam_mablaq_tb"
        Me.vam_mablaq_tb.Size = New System.Drawing.Size(125, 22)
        Me.vam_mablaq_tb.TabIndex = 7
        '
        'karmozd_amount_tb
        '
        Me.karmozd_amount_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.karmozd_amount_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VamBindingSource, "karmozd_amount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.karmozd_amount_tb.DataType = GetType(Double)
        Me.karmozd_amount_tb.DisplayFormat.CustomFormat = "N0"
        Me.karmozd_amount_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.karmozd_amount_tb.NullText = "0"
Me.karmozd_amount_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.karmozd_amount_tb.Location = New System.Drawing.Point(95, 128)
        Me.karmozd_amount_tb.Name = "karmozd_amount_tb"
        Me.karmozd_amount_tb.ReadOnly = True
        Me.karmozd_amount_tb.Size = New System.Drawing.Size(125, 22)
        Me.karmozd_amount_tb.TabIndex = 8
        Me.karmozd_amount_tb.TabStop = False
        '
        'karmozd_take_type_cb
        '
        Me.karmozd_take_type_cb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.karmozd_take_type_cb.FormattingEnabled = True
        Me.karmozd_take_type_cb.Items.AddRange(New Object() {"تقسیم کارمزد روی اقساط", "کسر کارمزد از وام بصورت یکجا"})
Me.karmozd_take_type_cb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.karmozd_take_type_cb.Location = New System.Drawing.Point(390, 158)
        Me.karmozd_take_type_cb.Name = "karmozd_take_type_cb"
        Me.karmozd_take_type_cb.Size = New System.Drawing.Size(125, 22)
        Me.karmozd_take_type_cb.TabIndex = 9
        '
        'varizi_vam_mablaq_tb
        '
        Me.varizi_vam_mablaq_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.varizi_vam_mablaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VamBindingSource, "varizi_vam_mablaq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.varizi_vam_mablaq_tb.DataType = GetType(Double)
        Me.varizi_vam_mablaq_tb.DisplayFormat.CustomFormat = "N0"
        Me.varizi_vam_mablaq_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.varizi_vam_mablaq_tb.NullText = "0"
Me.varizi_vam_mablaq_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.varizi_vam_mablaq_tb.Location = New System.Drawing.Point(95, 158)
        Me.varizi_vam_mablaq_tb.Name = "varizi_vam_mablaq_tb"
        Me.varizi_vam_mablaq_tb.ReadOnly = True
        Me.varizi_vam_mablaq_tb.Size = New System.Drawing.Size(125, 22)
        Me.varizi_vam_mablaq_tb.TabIndex = 10
        Me.varizi_vam_mablaq_tb.TabStop = False
        '
        'aqsat_tedad_tb
        '
        Me.aqsat_tedad_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "aqsat_tedad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.aqsat_tedad_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.aqsat_tedad_tb.Location = New System.Drawing.Point(390, 188)
        Me.aqsat_tedad_tb.Name = "aqsat_tedad_tb"
        Me.aqsat_tedad_tb.Size = New System.Drawing.Size(125, 22)
        Me.aqsat_tedad_tb.TabIndex = 11
        '
        'sarresid_inteval_cb
        '
        Me.sarresid_inteval_cb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sarresid_inteval_cb.FormattingEnabled = True
        Me.sarresid_inteval_cb.Items.AddRange(New Object() {"1 ماه", "2 ماه", "3 ماه", "6 ماه", "1 سال"})
Me.sarresid_inteval_cb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sarresid_inteval_cb.Location = New System.Drawing.Point(95, 188)
        Me.sarresid_inteval_cb.Name = "sarresid_inteval_cb"
        Me.sarresid_inteval_cb.Size = New System.Drawing.Size(125, 22)
        Me.sarresid_inteval_cb.TabIndex = 12
        '
        'first_saresid_tb
        '
        Me.first_saresid_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "first_saresid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.first_saresid_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.first_saresid_tb.Location = New System.Drawing.Point(390, 218)
        Me.first_saresid_tb.Mask = "0000/00/00"
        Me.first_saresid_tb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.first_saresid_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.first_saresid_tb.Name = "first_saresid_tb"
        Me.first_saresid_tb.Size = New System.Drawing.Size(125, 22)
        Me.first_saresid_tb.TabIndex = 13
        '
        'first_qest_mablaq_tb
        '
        Me.first_qest_mablaq_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.first_qest_mablaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VamBindingSource, "first_qest_mablaq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.first_qest_mablaq_tb.DataType = GetType(Double)
        Me.first_qest_mablaq_tb.DisplayFormat.CustomFormat = "N0"
        Me.first_qest_mablaq_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.first_qest_mablaq_tb.NullText = "0"
Me.first_qest_mablaq_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.first_qest_mablaq_tb.Location = New System.Drawing.Point(95, 218)
        Me.first_qest_mablaq_tb.Name = "first_qest_mablaq_tb"
        Me.first_qest_mablaq_tb.ReadOnly = True
        Me.first_qest_mablaq_tb.Size = New System.Drawing.Size(125, 22)
        Me.first_qest_mablaq_tb.TabIndex = 14
        Me.first_qest_mablaq_tb.TabStop = False
        '
        'aqsat_mablaq_tb
        '
        Me.aqsat_mablaq_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.aqsat_mablaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VamBindingSource, "aqsat_mablaq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.aqsat_mablaq_tb.DataType = GetType(Double)
        Me.aqsat_mablaq_tb.DisplayFormat.CustomFormat = "N0"
        Me.aqsat_mablaq_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.aqsat_mablaq_tb.NullText = "0"
Me.aqsat_mablaq_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.aqsat_mablaq_tb.Location = New System.Drawing.Point(390, 248)
        Me.aqsat_mablaq_tb.Name = "aqsat_mablaq_tb"
        Me.aqsat_mablaq_tb.ReadOnly = True
        Me.aqsat_mablaq_tb.Size = New System.Drawing.Size(125, 22)
        Me.aqsat_mablaq_tb.TabIndex = 15
        Me.aqsat_mablaq_tb.TabStop = False
        '
        'per_qest_karmozd_tb
        '
        Me.per_qest_karmozd_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.per_qest_karmozd_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VamBindingSource, "per_qest_karmozd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.per_qest_karmozd_tb.DataType = GetType(Double)
        Me.per_qest_karmozd_tb.DisplayFormat.CustomFormat = "N0"
        Me.per_qest_karmozd_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.per_qest_karmozd_tb.NullText = "0"
Me.per_qest_karmozd_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.per_qest_karmozd_tb.Location = New System.Drawing.Point(95, 248)
        Me.per_qest_karmozd_tb.Name = "per_qest_karmozd_tb"
        Me.per_qest_karmozd_tb.ReadOnly = True
        Me.per_qest_karmozd_tb.Size = New System.Drawing.Size(125, 22)
        Me.per_qest_karmozd_tb.TabIndex = 16
        Me.per_qest_karmozd_tb.TabStop = False
        '
        'per_qest_mablaq_tb
        '
        Me.per_qest_mablaq_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.per_qest_mablaq_tb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VamBindingSource, "per_qest_mablaq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.per_qest_mablaq_tb.DataType = GetType(Double)
        Me.per_qest_mablaq_tb.DisplayFormat.CustomFormat = "N0"
        Me.per_qest_mablaq_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.per_qest_mablaq_tb.NullText = "0"
Me.per_qest_mablaq_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.per_qest_mablaq_tb.Location = New System.Drawing.Point(390, 278)
        Me.per_qest_mablaq_tb.Name = "per_qest_mablaq_tb"
        Me.per_qest_mablaq_tb.ReadOnly = True
        Me.per_qest_mablaq_tb.Size = New System.Drawing.Size(125, 22)
        Me.per_qest_mablaq_tb.TabIndex = 17
        Me.per_qest_mablaq_tb.TabStop = False
        '
        'vam_status_tb
        '
        Me.vam_status_tb.BackColor = System.Drawing.Color.Gainsboro
        Me.vam_status_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "vam_status", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.vam_status_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.vam_status_tb.Location = New System.Drawing.Point(95, 278)
        Me.vam_status_tb.Name = "vam_status_tb"
        Me.vam_status_tb.ReadOnly = True
        Me.vam_status_tb.Size = New System.Drawing.Size(125, 22)
        Me.vam_status_tb.TabIndex = 18
        Me.vam_status_tb.TabStop = False
        '
        'sandoq_name
        '
        Me.sandoq_name.BackColor = System.Drawing.Color.Gainsboro
        Me.sandoq_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "sandoq_name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.sandoq_name.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_name.Location = New System.Drawing.Point(390, 308)
        Me.sandoq_name.Name = "sandoq_name"
        Me.sandoq_name.ReadOnly = True
        Me.sandoq_name.Size = New System.Drawing.Size(125, 22)
        Me.sandoq_name.TabIndex = 19
        Me.sandoq_name.TabStop = False
        '
        'sandoq_code
        '
        Me.sandoq_code.BackColor = System.Drawing.Color.Gainsboro
        Me.sandoq_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "sandoq_num", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.sandoq_code.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_code.Location = New System.Drawing.Point(95, 308)
        Me.sandoq_code.Name = "sandoq_code"
        Me.sandoq_code.ReadOnly = True
        Me.sandoq_code.Size = New System.Drawing.Size(125, 22)
        Me.sandoq_code.TabIndex = 20
        Me.sandoq_code.TabStop = False
        '
        'desc
        '
        Me.desc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "descc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
Me.desc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.desc.Location = New System.Drawing.Point(10, 338)
        Me.desc.Name = "desc"
        Me.desc.MaxLength = 250
        Me.desc.Size = New System.Drawing.Size(505, 22)
        Me.desc.TabIndex = 21
        '
        'sanad_numm_lbl
        '
        Me.sanad_numm_lbl.BackColor = System.Drawing.Color.Transparent
        Me.sanad_numm_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "sanad_numm", True))
        Me.sanad_numm_lbl.ForeColor = System.Drawing.Color.Gray
        Me.sanad_numm_lbl.Location = New System.Drawing.Point(470, 365)
        Me.sanad_numm_lbl.Name = "sanad_numm_lbl"
        Me.sanad_numm_lbl.Size = New System.Drawing.Size(85, 16)
        Me.sanad_numm_lbl.TabIndex = 700
        '
        'sanad_numm_variz_lbl
        '
        Me.sanad_numm_variz_lbl.BackColor = System.Drawing.Color.Transparent
        Me.sanad_numm_variz_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "sanad_numm_variz", True))
        Me.sanad_numm_variz_lbl.ForeColor = System.Drawing.Color.Gray
        Me.sanad_numm_variz_lbl.Location = New System.Drawing.Point(380, 365)
        Me.sanad_numm_variz_lbl.Name = "sanad_numm_variz_lbl"
        Me.sanad_numm_variz_lbl.Size = New System.Drawing.Size(85, 16)
        Me.sanad_numm_variz_lbl.TabIndex = 701
        '
        'Operator_numLabel1
        '
        Me.Operator_numLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Operator_numLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "user_name", True))
        Me.Operator_numLabel1.ForeColor = System.Drawing.Color.Gray
        Me.Operator_numLabel1.Location = New System.Drawing.Point(260, 365)
        Me.Operator_numLabel1.Name = "Operator_numLabel1"
        Me.Operator_numLabel1.Size = New System.Drawing.Size(85, 16)
        Me.Operator_numLabel1.TabIndex = 702
        '
        'System_dateLabel1
        '
        Me.System_dateLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "system_date", True))
        Me.System_dateLabel1.ForeColor = System.Drawing.Color.Gray
        Me.System_dateLabel1.Location = New System.Drawing.Point(150, 365)
        Me.System_dateLabel1.Name = "System_dateLabel1"
        Me.System_dateLabel1.Size = New System.Drawing.Size(85, 16)
        Me.System_dateLabel1.TabIndex = 703
        '
        'System_timeLabel1
        '
        Me.System_timeLabel1.BackColor = System.Drawing.Color.Transparent
        Me.System_timeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "system_time", True))
        Me.System_timeLabel1.ForeColor = System.Drawing.Color.Gray
        Me.System_timeLabel1.Location = New System.Drawing.Point(60, 365)
        Me.System_timeLabel1.Name = "System_timeLabel1"
        Me.System_timeLabel1.Size = New System.Drawing.Size(85, 16)
        Me.System_timeLabel1.TabIndex = 704
        '
        'aqsat_grid
        '
        Me.aqsat_grid.AllowUserToAddRows = False
        Me.aqsat_grid.AllowUserToDeleteRows = False
        Me.aqsat_grid.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.aqsat_grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.aqsat_grid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.aqsat_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.aqsat_grid.Location = New System.Drawing.Point(6, 402)
        Me.aqsat_grid.Name = "aqsat_grid"
        Me.aqsat_grid.ReadOnly = True
        Me.aqsat_grid.Size = New System.Drawing.Size(618, 160)
        Me.aqsat_grid.TabIndex = 30
        Me.aqsat_grid.TabStop = False
        '
        'save_button
        '
        Me.save_button.Location = New System.Drawing.Point(524, 570)
        Me.save_button.Name = "save_button"
        Me.save_button.Size = New System.Drawing.Size(100, 30)
        Me.save_button.TabIndex = 20
        Me.save_button.Text = "ذخیره F5"
        Me.save_button.UseVisualStyleBackColor = True
        '
        'cancel_button
        '
        Me.cancel_button.Location = New System.Drawing.Point(418, 570)
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.Size = New System.Drawing.Size(100, 30)
        Me.cancel_button.TabIndex = 21
        Me.cancel_button.Text = "انصراف Esc"
        Me.cancel_button.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(6, 570)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 30)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'action_type_lbl
        '
        Me.action_type_lbl.AutoSize = True
        Me.action_type_lbl.Location = New System.Drawing.Point(300, 578)
        Me.action_type_lbl.Name = "action_type_lbl"
        Me.action_type_lbl.Size = New System.Drawing.Size(0, 13)
        Me.action_type_lbl.TabIndex = 23
        Me.action_type_lbl.Visible = False
        '
        'vam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(630, 606)
        Me.Controls.Add(Me.action_type_lbl)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.cancel_button)
        Me.Controls.Add(Me.save_button)
        Me.Controls.Add(Me.aqsat_grid)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "vam"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پرداخت وام"
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.karmozd_percent_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vam_mablaq_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.karmozd_amount_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.varizi_vam_mablaq_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.first_qest_mablaq_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aqsat_mablaq_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.per_qest_karmozd_tb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.per_qest_mablaq_tb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.aqsat_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents VamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VamTableAdapter As zaltatra.cyvoroTableAdapters.vamTableAdapter
    Friend WithEvents Vam_typeTableAdapter As zaltatra.cyvoroTableAdapters.vam_typeTableAdapter
    Friend WithEvents Vam_requestTableAdapter As zaltatra.cyvoroTableAdapters.vam_requestTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents datee_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents request_number_tb As System.Windows.Forms.TextBox
    Friend WithEvents account_num_tb As System.Windows.Forms.TextBox
    Friend WithEvents customer_name_tb As System.Windows.Forms.TextBox
    Friend WithEvents vam_type_cb As System.Windows.Forms.ComboBox
    Friend WithEvents karmozd_percent_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents vam_mablaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents karmozd_amount_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents karmozd_take_type_cb As System.Windows.Forms.ComboBox
    Friend WithEvents varizi_vam_mablaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents aqsat_tedad_tb As System.Windows.Forms.TextBox
    Friend WithEvents sarresid_inteval_cb As System.Windows.Forms.ComboBox
    Friend WithEvents first_saresid_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents first_qest_mablaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents aqsat_mablaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents per_qest_karmozd_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents per_qest_mablaq_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents vam_status_tb As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_name As System.Windows.Forms.TextBox
    Friend WithEvents sandoq_code As System.Windows.Forms.TextBox
    Friend WithEvents desc As System.Windows.Forms.TextBox
    Friend WithEvents sanad_numm_lbl As System.Windows.Forms.Label
    Friend WithEvents sanad_numm_variz_lbl As System.Windows.Forms.Label
    Friend WithEvents Operator_numLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents System_timeLabel1 As System.Windows.Forms.Label
    Friend WithEvents aqsat_grid As System.Windows.Forms.DataGridView
    Friend WithEvents save_button As System.Windows.Forms.Button
    Friend WithEvents cancel_button As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents action_type_lbl As System.Windows.Forms.Label
End Class
