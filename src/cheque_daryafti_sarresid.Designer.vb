<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheque_daryafti_sarresid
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
        Dim Moshtari_codeLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.Moshtari_codeTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.d1_tb = New System.Windows.Forms.MaskedTextBox()
        Me.d2_tb = New System.Windows.Forms.MaskedTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.New_checkTableAdapter = New zaltatra.cyvoroTableAdapters.new_checkTableAdapter()
        Me.New_checkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.bed_sum_tb = New C1.Win.C1Input.C1TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Moshtari_codeLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.New_checkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Moshtari_codeLabel
        '
        Moshtari_codeLabel.AutoSize = True
        Moshtari_codeLabel.Location = New System.Drawing.Point(786, 139)
        Moshtari_codeLabel.Name = "Moshtari_codeLabel"
        Moshtari_codeLabel.Size = New System.Drawing.Size(62, 13)
        Moshtari_codeLabel.TabIndex = 93
        Moshtari_codeLabel.Text = "کد مشتری:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.Transparent
        DateLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DateLabel.Location = New System.Drawing.Point(390, 11)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(92, 14)
        DateLabel.TabIndex = 627
        DateLabel.Text = "تاریخ سررسید از:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label3.Location = New System.Drawing.Point(160, 9)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(92, 14)
        Label3.TabIndex = 629
        Label3.Text = "تاریخ سررسید تا:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(140, 11)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(66, 13)
        Label4.TabIndex = 706
        Label4.Text = "جمع چک ها:"
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Moshtari_codeTextBox
        '
        Me.Moshtari_codeTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Moshtari_codeTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Moshtari_codeTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Moshtari_codeTextBox.Location = New System.Drawing.Point(719, 136)
        Me.Moshtari_codeTextBox.Name = "Moshtari_codeTextBox"
        Me.Moshtari_codeTextBox.ReadOnly = True
        Me.Moshtari_codeTextBox.Size = New System.Drawing.Size(61, 22)
        Me.Moshtari_codeTextBox.TabIndex = 0
        Me.Moshtari_codeTextBox.TabStop = False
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
        Me.DataGridView1.Location = New System.Drawing.Point(9, 41)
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
        Me.DataGridView1.Size = New System.Drawing.Size(701, 360)
        Me.DataGridView1.TabIndex = 481
        Me.DataGridView1.TabStop = False
        '
        'd1_tb
        '
        Me.d1_tb.BackColor = System.Drawing.Color.White
        Me.d1_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.d1_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d1_tb.Location = New System.Drawing.Point(299, 6)
        Me.d1_tb.Mask = "0000/99/99"
        Me.d1_tb.Name = "d1_tb"
        Me.d1_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.d1_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.d1_tb.Size = New System.Drawing.Size(90, 22)
        Me.d1_tb.TabIndex = 626
        Me.d1_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.d1_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'd2_tb
        '
        Me.d2_tb.BackColor = System.Drawing.Color.White
        Me.d2_tb.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.d2_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.d2_tb.Location = New System.Drawing.Point(62, 5)
        Me.d2_tb.Mask = "0000/99/99"
        Me.d2_tb.Name = "d2_tb"
        Me.d2_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.d2_tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.d2_tb.Size = New System.Drawing.Size(98, 22)
        Me.d2_tb.TabIndex = 628
        Me.d2_tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.d2_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(252, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 23)
        Me.Button2.TabIndex = 630
        Me.Button2.Text = "امروز"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(15, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 23)
        Me.Button3.TabIndex = 631
        Me.Button3.Text = "امروز"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(67, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(82, 31)
        Me.Button4.TabIndex = 632
        Me.Button4.Text = "نمایش چک ها"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(149, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(88, 17)
        Me.CheckBox1.TabIndex = 633
        Me.CheckBox1.Text = "از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(262, 406)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 31)
        Me.Button5.TabIndex = 634
        Me.Button5.Text = "چاپ لیست بالا"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.d1_tb)
        Me.Panel1.Controls.Add(Me.d2_tb)
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Location = New System.Drawing.Point(224, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 38)
        Me.Panel1.TabIndex = 635
        '
        'New_checkTableAdapter
        '
        Me.New_checkTableAdapter.ClearBeforeFill = True
        '
        'New_checkBindingSource
        '
        Me.New_checkBindingSource.DataMember = "new_check"
        Me.New_checkBindingSource.DataSource = Me.Cyvoro
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(518, 407)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(192, 30)
        Me.Button7.TabIndex = 637
        Me.Button7.Text = "جستجوی چک بر اساس سایر آیتم ها"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(358, 406)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(154, 31)
        Me.Button1.TabIndex = 638
        Me.Button1.Text = "نمایش اطلاعات همه چک ها"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Label4)
        Me.Panel2.Controls.Add(Me.bed_sum_tb)
        Me.Panel2.Location = New System.Drawing.Point(9, 399)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(213, 38)
        Me.Panel2.TabIndex = 706
        '
        'bed_sum_tb
        '
        Me.bed_sum_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bed_sum_tb.DataType = GetType(Double)
        Me.bed_sum_tb.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bed_sum_tb.DisableOnNoData = False
        Me.bed_sum_tb.DisplayFormat.CustomFormat = "c0"
        Me.bed_sum_tb.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bed_sum_tb.EditFormat.CustomFormat = "c0"
        Me.bed_sum_tb.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bed_sum_tb.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bed_sum_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bed_sum_tb.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.bed_sum_tb.Location = New System.Drawing.Point(4, 8)
        Me.bed_sum_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.bed_sum_tb.Name = "bed_sum_tb"
        Me.bed_sum_tb.NullText = "0"
        Me.bed_sum_tb.ReadOnly = True
        Me.bed_sum_tb.Size = New System.Drawing.Size(132, 21)
        Me.bed_sum_tb.TabIndex = 705
        Me.bed_sum_tb.Tag = Nothing
        '
        'Button8
        '
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(9, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 32)
        Me.Button8.TabIndex = 835
        Me.Button8.Text = "راهنما"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'cheque_daryafti_sarresid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(717, 442)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Moshtari_codeLabel)
        Me.Controls.Add(Me.Moshtari_codeTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cheque_daryafti_sarresid"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست چک ها ی دریافتی از مشتری بر اساس سررسید"
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.New_checkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Moshtari_codeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents d1_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents d2_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents New_checkTableAdapter As zaltatra.cyvoroTableAdapters.new_checkTableAdapter
    Friend WithEvents New_checkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bed_sum_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
