<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bank_info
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
        Dim G_telLabel As System.Windows.Forms.Label
        Dim GirandehLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Dar_vagheLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Bank_infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro2 = New zaltatra.cyvoro2
        Me.main_panel = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.bank_nameTextBox = New System.Windows.Forms.TextBox
        Me.bank_codee = New System.Windows.Forms.TextBox
        Me.Bank_infoTableAdapter = New zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.save_butt = New System.Windows.Forms.Button
        Me.new_butt = New System.Windows.Forms.Button
        Me.delete_butt = New System.Windows.Forms.Button
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        G_telLabel = New System.Windows.Forms.Label
        GirandehLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Dar_vagheLabel = New System.Windows.Forms.Label
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.main_panel.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'G_telLabel
        '
        G_telLabel.AutoSize = True
        G_telLabel.BackColor = System.Drawing.Color.Transparent
        G_telLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        G_telLabel.Location = New System.Drawing.Point(296, 109)
        G_telLabel.Name = "G_telLabel"
        G_telLabel.Size = New System.Drawing.Size(83, 14)
        G_telLabel.TabIndex = 656
        G_telLabel.Text = "شماره حساب:"
        '
        'GirandehLabel
        '
        GirandehLabel.AutoSize = True
        GirandehLabel.BackColor = System.Drawing.Color.Transparent
        GirandehLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        GirandehLabel.Location = New System.Drawing.Point(296, 79)
        GirandehLabel.Name = "GirandehLabel"
        GirandehLabel.Size = New System.Drawing.Size(40, 14)
        GirandehLabel.TabIndex = 655
        GirandehLabel.Text = "شعبه:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(296, 19)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(50, 14)
        Label2.TabIndex = 653
        Label2.Text = "کد بانک:"
        '
        'Dar_vagheLabel
        '
        Dar_vagheLabel.AutoSize = True
        Dar_vagheLabel.BackColor = System.Drawing.Color.Transparent
        Dar_vagheLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Dar_vagheLabel.Location = New System.Drawing.Point(296, 50)
        Dar_vagheLabel.Name = "Dar_vagheLabel"
        Dar_vagheLabel.Size = New System.Drawing.Size(51, 14)
        Dar_vagheLabel.TabIndex = 652
        Dar_vagheLabel.Text = "نام بانک:"
        '
        'Bank_infoBindingSource
        '
        Me.Bank_infoBindingSource.DataMember = "bank_info"
        Me.Bank_infoBindingSource.DataSource = Me.Cyvoro2
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'main_panel
        '
        Me.main_panel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.main_panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.main_panel.Controls.Add(Me.TextBox2)
        Me.main_panel.Controls.Add(Me.TextBox1)
        Me.main_panel.Controls.Add(Me.bank_nameTextBox)
        Me.main_panel.Controls.Add(G_telLabel)
        Me.main_panel.Controls.Add(GirandehLabel)
        Me.main_panel.Controls.Add(Me.bank_codee)
        Me.main_panel.Controls.Add(Label2)
        Me.main_panel.Controls.Add(Dar_vagheLabel)
        Me.main_panel.Location = New System.Drawing.Point(6, 44)
        Me.main_panel.Name = "main_panel"
        Me.main_panel.Size = New System.Drawing.Size(487, 135)
        Me.main_panel.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.AutoCompleteCustomSource.AddRange(New String() {"آقای", "اقای", "خانم", "سرکار خانم", "جناب آقای", "حاج آقا", "حاج آقای", "حاجی", "حامل", "شرکت", "جناب", "سید", "هادی", "علی", "مهدی", "رسول", "تقی", "نقی", "قاسم", "رضا", "محمود", "محمد", "کاظم", "علیرضا", "محمد حسین", "محمد جواد", "مسعود", "زهراء", "نرگس", "فاطمه", "شکیلا", "زهره", "نسترن", "معصومه", "نرجس", "یاسمن", "گلبهار", "گلی", "کتایون", "حسین", "حسن", "محسن", "موسی", "عیسی", "اباذر", "مسلم", "غلام", "غلامحسین"})
        Me.TextBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "account_number", True))
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(81, 105)
        Me.TextBox2.MaxLength = 250
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(209, 22)
        Me.TextBox2.TabIndex = 659
        '
        'TextBox1
        '
        Me.TextBox1.AutoCompleteCustomSource.AddRange(New String() {"آقای", "اقای", "خانم", "سرکار خانم", "جناب آقای", "حاج آقا", "حاج آقای", "حاجی", "حامل", "شرکت", "جناب", "سید", "هادی", "علی", "مهدی", "رسول", "تقی", "نقی", "قاسم", "رضا", "محمود", "محمد", "کاظم", "علیرضا", "محمد حسین", "محمد جواد", "مسعود", "زهراء", "نرگس", "فاطمه", "شکیلا", "زهره", "نسترن", "معصومه", "نرجس", "یاسمن", "گلبهار", "گلی", "کتایون", "حسین", "حسن", "محسن", "موسی", "عیسی", "اباذر", "مسلم", "غلام", "غلامحسین"})
        Me.TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "shobe", True))
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(81, 76)
        Me.TextBox1.MaxLength = 250
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(209, 22)
        Me.TextBox1.TabIndex = 658
        '
        'bank_nameTextBox
        '
        Me.bank_nameTextBox.AutoCompleteCustomSource.AddRange(New String() {"آقای", "اقای", "خانم", "سرکار خانم", "جناب آقای", "حاج آقا", "حاج آقای", "حاجی", "حامل", "شرکت", "جناب", "سید", "هادی", "علی", "مهدی", "رسول", "تقی", "نقی", "قاسم", "رضا", "محمود", "محمد", "کاظم", "علیرضا", "محمد حسین", "محمد جواد", "مسعود", "زهراء", "نرگس", "فاطمه", "شکیلا", "زهره", "نسترن", "معصومه", "نرجس", "یاسمن", "گلبهار", "گلی", "کتایون", "حسین", "حسن", "محسن", "موسی", "عیسی", "اباذر", "مسلم", "غلام", "غلامحسین"})
        Me.bank_nameTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.bank_nameTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.bank_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "bank_name", True))
        Me.bank_nameTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bank_nameTextBox.Location = New System.Drawing.Point(81, 46)
        Me.bank_nameTextBox.MaxLength = 250
        Me.bank_nameTextBox.Name = "bank_nameTextBox"
        Me.bank_nameTextBox.Size = New System.Drawing.Size(209, 22)
        Me.bank_nameTextBox.TabIndex = 657
        '
        'bank_codee
        '
        Me.bank_codee.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bank_codee.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bank_infoBindingSource, "num", True))
        Me.bank_codee.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bank_codee.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bank_codee.Location = New System.Drawing.Point(240, 16)
        Me.bank_codee.Name = "bank_codee"
        Me.bank_codee.ReadOnly = True
        Me.bank_codee.Size = New System.Drawing.Size(50, 22)
        Me.bank_codee.TabIndex = 0
        Me.bank_codee.TabStop = False
        Me.bank_codee.Tag = "9999"
        '
        'Bank_infoTableAdapter
        '
        Me.Bank_infoTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(396, 272)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 32)
        Me.Button1.TabIndex = 657
        Me.Button1.Text = "تایید Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(497, 343)
        Me.TabControl1.TabIndex = 658
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.DataGridView3)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(489, 317)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "انتخاب بانک"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 272)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 32)
        Me.Button2.TabIndex = 658
        Me.Button2.Text = " انصراف Esc"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView3.DataSource = Me.Bank_infoBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(4, 6)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView3.Size = New System.Drawing.Size(482, 260)
        Me.DataGridView3.TabIndex = 650
        Me.DataGridView3.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "num"
        Me.DataGridViewTextBoxColumn5.HeaderText = "کد"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "bank_name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "نام بانک"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "shobe"
        Me.DataGridViewTextBoxColumn7.HeaderText = "شعبه"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "account_number"
        Me.DataGridViewTextBoxColumn8.HeaderText = "شماره حساب"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 140
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.main_panel)
        Me.TabPage2.Controls.Add(Me.DataGridView4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(489, 317)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "تعریف بانک"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.save_butt)
        Me.Panel1.Controls.Add(Me.new_butt)
        Me.Panel1.Controls.Add(Me.delete_butt)
        Me.Panel1.Location = New System.Drawing.Point(5, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(483, 42)
        Me.Panel1.TabIndex = 663
        '
        'save_butt
        '
        Me.save_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.save_butt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.save_butt.Location = New System.Drawing.Point(203, 10)
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(88, 26)
        Me.save_butt.TabIndex = 662
        Me.save_butt.Text = "F5 ذخیره "
        Me.save_butt.UseVisualStyleBackColor = False
        '
        'new_butt
        '
        Me.new_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.new_butt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.new_butt.Location = New System.Drawing.Point(388, 10)
        Me.new_butt.Name = "new_butt"
        Me.new_butt.Size = New System.Drawing.Size(88, 26)
        Me.new_butt.TabIndex = 660
        Me.new_butt.Text = "F2 بانک جدید"
        Me.new_butt.UseVisualStyleBackColor = False
        '
        'delete_butt
        '
        Me.delete_butt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.delete_butt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.delete_butt.Location = New System.Drawing.Point(296, 10)
        Me.delete_butt.Name = "delete_butt"
        Me.delete_butt.Size = New System.Drawing.Size(88, 26)
        Me.delete_butt.TabIndex = 661
        Me.delete_butt.Text = "F4 حذف بانک "
        Me.delete_butt.UseVisualStyleBackColor = False
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView4.DataSource = Me.Bank_infoBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(6, 185)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView4.Size = New System.Drawing.Size(480, 126)
        Me.DataGridView4.TabIndex = 3
        Me.DataGridView4.TabStop = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "num"
        Me.DataGridViewTextBoxColumn9.HeaderText = "کد"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "bank_name"
        Me.DataGridViewTextBoxColumn10.HeaderText = "نام بانک"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "shobe"
        Me.DataGridViewTextBoxColumn11.HeaderText = "شعبه"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "account_number"
        Me.DataGridViewTextBoxColumn12.HeaderText = "شماره حساب"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 140
        '
        'bank_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(502, 348)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "bank_info"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعریف اطلاعات بانک"
        Me.TopMost = True
        CType(Me.Bank_infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.main_panel.ResumeLayout(False)
        Me.main_panel.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bank_codee As System.Windows.Forms.TextBox
    Friend WithEvents main_panel As System.Windows.Forms.Panel
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents Bank_infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bank_infoTableAdapter As zaltatra.cyvoro2TableAdapters.bank_infoTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents bank_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents save_butt As System.Windows.Forms.Button
    Friend WithEvents new_butt As System.Windows.Forms.Button
    Friend WithEvents delete_butt As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
