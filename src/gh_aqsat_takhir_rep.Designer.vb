<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gh_aqsat_takhir_rep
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.dd = New System.Windows.Forms.TextBox()
        Me.interv = New System.Windows.Forms.TextBox()
        Me.addcount = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.NumLabel1 = New System.Windows.Forms.Label()
        Me.Gh_aqsat_takhirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.count_lbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rb_all = New System.Windows.Forms.RadioButton()
        Me.rb_takhirdar = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sms_send_menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.customer_num_lbl = New System.Windows.Forms.Label()
        Me.Gh_aqsat_takhirTableAdapter = New zaltatra.cyvoroTableAdapters.gh_aqsat_takhirTableAdapter()
        Me.Button5 = New System.Windows.Forms.Button()
        NumLabel = New System.Windows.Forms.Label()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gh_aqsat_takhirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.sms_send_menu.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(848, 63)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(63, 14)
        NumLabel.TabIndex = 703
        NumLabel.Text = "شماره وام:"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(4, 48)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.Size = New System.Drawing.Size(813, 418)
        Me.DataGridView2.TabIndex = 691
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"وام های بدهکار", "وام های تسویه شده", "همه وام ها"})
        Me.ComboBox1.Location = New System.Drawing.Point(623, 15)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(129, 22)
        Me.ComboBox1.TabIndex = 693
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(754, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 14)
        Me.Label1.TabIndex = 694
        Me.Label1.Text = "وضعیت وام:"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = My.Resources.Resources.printer11
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(493, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(124, 30)
        Me.Button1.TabIndex = 695
        Me.Button1.Text = "نمایش وام ها F8"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = My.Resources.Resources.printer11
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(4, 497)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 35)
        Me.Button2.TabIndex = 692
        Me.Button2.Text = "چاپ گزارشات دلخواه F9"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'dd
        '
        Me.dd.Location = New System.Drawing.Point(844, 150)
        Me.dd.Name = "dd"
        Me.dd.Size = New System.Drawing.Size(93, 22)
        Me.dd.TabIndex = 700
        Me.dd.Text = "1390/01/04"
        '
        'interv
        '
        Me.interv.Location = New System.Drawing.Point(843, 187)
        Me.interv.Name = "interv"
        Me.interv.Size = New System.Drawing.Size(94, 22)
        Me.interv.TabIndex = 701
        Me.interv.Text = "3"
        '
        'addcount
        '
        Me.addcount.Location = New System.Drawing.Point(843, 220)
        Me.addcount.Name = "addcount"
        Me.addcount.Size = New System.Drawing.Size(94, 22)
        Me.addcount.TabIndex = 702
        Me.addcount.Text = "1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(844, 248)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(95, 22)
        Me.TextBox4.TabIndex = 703
        '
        'NumLabel1
        '
        Me.NumLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Gh_aqsat_takhirBindingSource, "num", True))
        Me.NumLabel1.Location = New System.Drawing.Point(917, 63)
        Me.NumLabel1.Name = "NumLabel1"
        Me.NumLabel1.Size = New System.Drawing.Size(100, 23)
        Me.NumLabel1.TabIndex = 704
        Me.NumLabel1.Text = "Label2"
        '
        'Gh_aqsat_takhirBindingSource
        '
        Me.Gh_aqsat_takhirBindingSource.DataMember = "gh_aqsat_takhir"
        Me.Gh_aqsat_takhirBindingSource.DataSource = Me.Cyvoro
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.Image = My.Resources.Resources.Smartphone
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(324, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(166, 30)
        Me.Button3.TabIndex = 820
        Me.Button3.Text = "ارسال پیامک اخطار به اعضاء"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(147, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(170, 18)
        Me.CheckBox1.TabIndex = 821
        Me.CheckBox1.Text = "ارسال پیامک فقط به متاخرین"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(6, 18)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(137, 18)
        Me.CheckBox2.TabIndex = 822
        Me.CheckBox2.Text = "ارسال پیامک هوشمند"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.count_lbl)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.rb_all)
        Me.Panel5.Controls.Add(Me.rb_takhirdar)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Location = New System.Drawing.Point(4, 465)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(813, 28)
        Me.Panel5.TabIndex = 823
        '
        'count_lbl
        '
        Me.count_lbl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.count_lbl.ForeColor = System.Drawing.Color.Maroon
        Me.count_lbl.Location = New System.Drawing.Point(6, 5)
        Me.count_lbl.Name = "count_lbl"
        Me.count_lbl.Size = New System.Drawing.Size(43, 22)
        Me.count_lbl.TabIndex = 699
        Me.count_lbl.Text = "0"
        Me.count_lbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(52, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 14)
        Me.Label6.TabIndex = 698
        Me.Label6.Text = "تعداد:"
        '
        'rb_all
        '
        Me.rb_all.AutoSize = True
        Me.rb_all.Checked = True
        Me.rb_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_all.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rb_all.Location = New System.Drawing.Point(650, 4)
        Me.rb_all.Name = "rb_all"
        Me.rb_all.Size = New System.Drawing.Size(73, 18)
        Me.rb_all.TabIndex = 697
        Me.rb_all.TabStop = True
        Me.rb_all.Text = "همه افراد"
        Me.rb_all.UseVisualStyleBackColor = True
        '
        'rb_takhirdar
        '
        Me.rb_takhirdar.AutoSize = True
        Me.rb_takhirdar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_takhirdar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rb_takhirdar.Location = New System.Drawing.Point(543, 4)
        Me.rb_takhirdar.Name = "rb_takhirdar"
        Me.rb_takhirdar.Size = New System.Drawing.Size(92, 18)
        Me.rb_takhirdar.TabIndex = 696
        Me.rb_takhirdar.Text = "افراد تاخیر دار"
        Me.rb_takhirdar.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(741, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 616
        Me.Label5.Text = "نوع نمایش:"
        '
        'sms_send_menu
        '
        Me.sms_send_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem, Me.ارسالپیامکبهجدولبالاToolStripMenuItem})
        Me.sms_send_menu.Name = "sms_send_menu"
        Me.sms_send_menu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sms_send_menu.Size = New System.Drawing.Size(213, 48)
        '
        'ارسالپیامکبهردیفانتخابیToolStripMenuItem
        '
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem.Name = "ارسالپیامکبهردیفانتخابیToolStripMenuItem"
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ارسالپیامکبهردیفانتخابیToolStripMenuItem.Text = "ارسال  پیامک به ردیف انتخابی"
        '
        'ارسالپیامکبهجدولبالاToolStripMenuItem
        '
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem.Name = "ارسالپیامکبهجدولبالاToolStripMenuItem"
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ارسالپیامکبهجدولبالاToolStripMenuItem.Text = "ارسال پیامک به جدول پایین"
        '
        'customer_num_lbl
        '
        Me.customer_num_lbl.AutoSize = True
        Me.customer_num_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Gh_aqsat_takhirBindingSource, "customer_account_num", True))
        Me.customer_num_lbl.Location = New System.Drawing.Point(848, 283)
        Me.customer_num_lbl.Name = "customer_num_lbl"
        Me.customer_num_lbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.customer_num_lbl.Size = New System.Drawing.Size(75, 14)
        Me.customer_num_lbl.TabIndex = 831
        Me.customer_num_lbl.Text = "ش ح مشتری"
        '
        'Gh_aqsat_takhirTableAdapter
        '
        Me.Gh_aqsat_takhirTableAdapter.ClearBeforeFill = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(172, 497)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 35)
        Me.Button5.TabIndex = 832
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'gh_aqsat_takhir_rep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(823, 539)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.customer_num_lbl)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(Me.NumLabel1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.addcount)
        Me.Controls.Add(Me.interv)
        Me.Controls.Add(Me.dd)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "gh_aqsat_takhir_rep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش اقساط  معوقه (عقب افتاده) مشتریان"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gh_aqsat_takhirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.sms_send_menu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents dd As System.Windows.Forms.TextBox
    Friend WithEvents interv As System.Windows.Forms.TextBox
    Friend WithEvents addcount As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Gh_aqsat_takhirBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gh_aqsat_takhirTableAdapter As zaltatra.cyvoroTableAdapters.gh_aqsat_takhirTableAdapter
    Friend WithEvents NumLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents count_lbl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rb_all As System.Windows.Forms.RadioButton
    Friend WithEvents rb_takhirdar As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sms_send_menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ارسالپیامکبهردیفانتخابیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ارسالپیامکبهجدولبالاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents customer_num_lbl As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
