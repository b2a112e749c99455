<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class close_acc_customer_list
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Cyvoro = New zaltatra.cyvoro
        Me.Customer_listBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Customer_listTableAdapter = New zaltatra.cyvoroTableAdapters.customer_listTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.b_lname = New System.Windows.Forms.Label
        Me.customer_num_acc = New System.Windows.Forms.Label
        Me.account_balance_tb = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.b_stt_acc = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.b_fname = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.auto_searchCheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Customer_listBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.ForeColor = System.Drawing.Color.Maroon
        Me.Button2.Location = New System.Drawing.Point(4, 418)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 35)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "نمایش تمامی مشتری ها F3"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.ForeColor = System.Drawing.Color.Maroon
        Me.Button1.Location = New System.Drawing.Point(585, 418)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(178, 35)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = " F2   بستن / تغییر وضعیت حساب"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Customer_listBindingSource
        '
        Me.Customer_listBindingSource.DataMember = "customer_list"
        Me.Customer_listBindingSource.DataSource = Me.Cyvoro
        '
        'Customer_listTableAdapter
        '
        Me.Customer_listTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 46)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(760, 363)
        Me.DataGridView1.TabIndex = 3
        '
        'b_lname
        '
        Me.b_lname.AutoSize = True
        Me.b_lname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "l_name", True))
        Me.b_lname.Location = New System.Drawing.Point(822, 68)
        Me.b_lname.Name = "b_lname"
        Me.b_lname.Size = New System.Drawing.Size(38, 13)
        Me.b_lname.TabIndex = 488
        Me.b_lname.Text = "Label1"
        '
        'customer_num_acc
        '
        Me.customer_num_acc.AutoSize = True
        Me.customer_num_acc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "num", True))
        Me.customer_num_acc.Location = New System.Drawing.Point(822, 108)
        Me.customer_num_acc.Name = "customer_num_acc"
        Me.customer_num_acc.Size = New System.Drawing.Size(38, 13)
        Me.customer_num_acc.TabIndex = 489
        Me.customer_num_acc.Text = "Label2"
        '
        'account_balance_tb
        '
        Me.account_balance_tb.AutoSize = True
        Me.account_balance_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "balance", True))
        Me.account_balance_tb.Location = New System.Drawing.Point(822, 133)
        Me.account_balance_tb.Name = "account_balance_tb"
        Me.account_balance_tb.Size = New System.Drawing.Size(38, 13)
        Me.account_balance_tb.TabIndex = 490
        Me.account_balance_tb.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(866, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 13)
        Me.Label4.TabIndex = 491
        Me.Label4.Text = "نام خانوادگی"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(866, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 492
        Me.Label5.Text = "شماره حساب"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(866, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 493
        Me.Label6.Text = "موجودی حساب"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(866, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 495
        Me.Label1.Text = "وضعیت حساب"
        '
        'b_stt_acc
        '
        Me.b_stt_acc.AutoSize = True
        Me.b_stt_acc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "st_account", True))
        Me.b_stt_acc.Location = New System.Drawing.Point(822, 157)
        Me.b_stt_acc.Name = "b_stt_acc"
        Me.b_stt_acc.Size = New System.Drawing.Size(38, 13)
        Me.b_stt_acc.TabIndex = 494
        Me.b_stt_acc.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(866, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 497
        Me.Label2.Text = "نام"
        '
        'b_fname
        '
        Me.b_fname.AutoSize = True
        Me.b_fname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customer_listBindingSource, "f_name", True))
        Me.b_fname.Location = New System.Drawing.Point(822, 89)
        Me.b_fname.Name = "b_fname"
        Me.b_fname.Size = New System.Drawing.Size(38, 13)
        Me.b_fname.TabIndex = 496
        Me.b_fname.Text = "Label2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.auto_searchCheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(769, 47)
        Me.Panel1.TabIndex = 498
        '
        'auto_searchCheckBox2
        '
        Me.auto_searchCheckBox2.AutoSize = True
        Me.auto_searchCheckBox2.Checked = True
        Me.auto_searchCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.auto_searchCheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.auto_searchCheckBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.auto_searchCheckBox2.Location = New System.Drawing.Point(9, 13)
        Me.auto_searchCheckBox2.Name = "auto_searchCheckBox2"
        Me.auto_searchCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.auto_searchCheckBox2.Size = New System.Drawing.Size(111, 18)
        Me.auto_searchCheckBox2.TabIndex = 50
        Me.auto_searchCheckBox2.Text = "جستجوی خودکار"
        Me.auto_searchCheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(135, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox1.TabIndex = 31
        Me.CheckBox1.Text = "جستجو بین کلمات"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(629, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "جستجو بر اساس :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(360, 11)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(101, 21)
        Me.TextBox1.TabIndex = 25
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(263, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(90, 29)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Enter جستجو"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(478, 11)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox1.Size = New System.Drawing.Size(149, 21)
        Me.ComboBox1.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(461, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(19, 16)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "="
        '
        'ComboBox2
        '
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(866, 189)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox2.Size = New System.Drawing.Size(79, 21)
        Me.ComboBox2.TabIndex = 499
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = My.Resources.Resources.printer11
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(172, 418)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(107, 35)
        Me.Button4.TabIndex = 500
        Me.Button4.Text = "چاپ لیست F8"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.help__2_
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(383, 418)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(69, 35)
        Me.Button8.TabIndex = 651
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'close_acc_customer_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(769, 455)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.b_fname)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.b_stt_acc)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.account_balance_tb)
        Me.Controls.Add(Me.customer_num_acc)
        Me.Controls.Add(Me.b_lname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "close_acc_customer_list"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بستن حساب مشتریان"
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Customer_listBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Customer_listBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Customer_listTableAdapter As zaltatra.cyvoroTableAdapters.customer_listTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents b_lname As System.Windows.Forms.Label
    Friend WithEvents customer_num_acc As System.Windows.Forms.Label
    Friend WithEvents account_balance_tb As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents b_stt_acc As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents b_fname As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents auto_searchCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
