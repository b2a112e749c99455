<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gh_common_rep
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
        Dim Label1 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.to_date = New System.Windows.Forms.MaskedTextBox
        Me.from_date = New System.Windows.Forms.MaskedTextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Cyvoro = New zaltatra.cyvoro
        Me.Gh_rooznamehBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Gh_rooznamehTableAdapter = New zaltatra.cyvoroTableAdapters.gh_rooznamehTableAdapter
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.row_countt = New System.Windows.Forms.Label
        Me.tashkhis_tb = New System.Windows.Forms.Label
        Me.mandeh_sum = New C1.Win.C1Input.C1TextBox
        Me.bes_sum = New C1.Win.C1Input.C1TextBox
        Me.bed_sum_tb = New C1.Win.C1Input.C1TextBox
        Me.form_type_lbl = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        DateLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gh_rooznamehBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.mandeh_sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bes_sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(613, 13)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(44, 14)
        Label1.TabIndex = 701
        Label1.Text = "تا تاریخ:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(750, 13)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(44, 14)
        DateLabel.TabIndex = 698
        DateLabel.Text = "از تاریخ:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(155, 6)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(78, 14)
        Label5.TabIndex = 706
        Label5.Text = "جمع بستانکار:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(373, 32)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(37, 14)
        Label4.TabIndex = 704
        Label4.Text = "مانده:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(374, 7)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 14)
        Label2.TabIndex = 702
        Label2.Text = "جمع بدهکار:"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(4, 47)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.Size = New System.Drawing.Size(796, 417)
        Me.DataGridView2.TabIndex = 691
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = My.Resources.Resources.printer11
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 30)
        Me.Button2.TabIndex = 692
        Me.Button2.Text = "چاپ گزارش F8"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.to_date)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.from_date)
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 42)
        Me.Panel1.TabIndex = 704
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = My.Resources.Resources.ZoomHS
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(118, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 30)
        Me.Button1.TabIndex = 695
        Me.Button1.Text = " شروع محاسبه F9"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(222, 10)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(162, 22)
        Me.CheckBox2.TabIndex = 704
        Me.CheckBox2.Text = "نمایش مبالغ صفر در گزارش"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(481, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 25)
        Me.Button4.TabIndex = 703
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(383, 11)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox1.TabIndex = 702
        Me.CheckBox1.Text = "از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'to_date
        '
        Me.to_date.BackColor = System.Drawing.Color.White
        Me.to_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.to_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.to_date.Location = New System.Drawing.Point(524, 9)
        Me.to_date.Mask = "0000/99/99"
        Me.to_date.Name = "to_date"
        Me.to_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.to_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.to_date.Size = New System.Drawing.Size(88, 22)
        Me.to_date.TabIndex = 700
        Me.to_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.to_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'from_date
        '
        Me.from_date.BackColor = System.Drawing.Color.White
        Me.from_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.from_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.from_date.Location = New System.Drawing.Point(661, 9)
        Me.from_date.Mask = "0000/99/99"
        Me.from_date.Name = "from_date"
        Me.from_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.from_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.from_date.Size = New System.Drawing.Size(88, 22)
        Me.from_date.TabIndex = 697
        Me.from_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.from_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"واریز نقد", "برداشت نقد", "چک های پرداختی", "چک های دریافتی", "واریز وام", "هزینه", " درآمد", "وام پرداختی", "دیرکرد وام", "اقساط دریافتی بدون محاسبه کارمزد", "کارمزد دریافتی تقسیم شده روی اقساط", "کارمزد دریافتی بصورت یکجا", "موجودی اولیه بانک", "برداشت از بانک - واریز به صندوق", "واریز به بانک - برداشت از صندوق", "موجودی اولیه صندوق", "واریز و برداشت  همه مشتریان(نقد-چک-وام)", "همه کارمزد ها", "دفتر کل اقساط دریافتی"})
        Me.ComboBox1.Location = New System.Drawing.Point(124, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(110, 22)
        Me.ComboBox1.TabIndex = 711
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Gh_rooznamehBindingSource
        '
        Me.Gh_rooznamehBindingSource.DataMember = "gh_rooznameh"
        Me.Gh_rooznamehBindingSource.DataSource = Me.Cyvoro
        '
        'Gh_rooznamehTableAdapter
        '
        Me.Gh_rooznamehTableAdapter.ClearBeforeFill = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Controls.Add(Me.row_countt)
        Me.Panel4.Controls.Add(Label5)
        Me.Panel4.Controls.Add(Me.tashkhis_tb)
        Me.Panel4.Controls.Add(Label4)
        Me.Panel4.Controls.Add(Label2)
        Me.Panel4.Controls.Add(Me.mandeh_sum)
        Me.Panel4.Controls.Add(Me.bes_sum)
        Me.Panel4.Controls.Add(Me.bed_sum_tb)
        Me.Panel4.Location = New System.Drawing.Point(4, 463)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(796, 64)
        Me.Panel4.TabIndex = 710
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(718, 25)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 29)
        Me.Button5.TabIndex = 709
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'row_countt
        '
        Me.row_countt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.row_countt.Location = New System.Drawing.Point(628, 1)
        Me.row_countt.Name = "row_countt"
        Me.row_countt.Size = New System.Drawing.Size(163, 21)
        Me.row_countt.TabIndex = 708
        Me.row_countt.Text = "تعداد اسناد:0"
        '
        'tashkhis_tb
        '
        Me.tashkhis_tb.BackColor = System.Drawing.Color.Lavender
        Me.tashkhis_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tashkhis_tb.Location = New System.Drawing.Point(16, 29)
        Me.tashkhis_tb.Name = "tashkhis_tb"
        Me.tashkhis_tb.Size = New System.Drawing.Size(215, 21)
        Me.tashkhis_tb.TabIndex = 705
        Me.tashkhis_tb.Text = "تشخیص:"
        '
        'mandeh_sum
        '
        Me.mandeh_sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mandeh_sum.DataType = GetType(Double)
        Me.mandeh_sum.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mandeh_sum.DisableOnNoData = False
        Me.mandeh_sum.DisplayFormat.CustomFormat = "c0"
        Me.mandeh_sum.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mandeh_sum.EditFormat.CustomFormat = "c0"
        Me.mandeh_sum.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.mandeh_sum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mandeh_sum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mandeh_sum.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.mandeh_sum.Location = New System.Drawing.Point(238, 29)
        Me.mandeh_sum.Margin = New System.Windows.Forms.Padding(4)
        Me.mandeh_sum.Name = "mandeh_sum"
        Me.mandeh_sum.NullText = "0"
        Me.mandeh_sum.ReadOnly = True
        Me.mandeh_sum.Size = New System.Drawing.Size(132, 21)
        Me.mandeh_sum.TabIndex = 5
        Me.mandeh_sum.Tag = Nothing
        '
        'bes_sum
        '
        Me.bes_sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bes_sum.DataType = GetType(Double)
        Me.bes_sum.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bes_sum.DisableOnNoData = False
        Me.bes_sum.DisplayFormat.CustomFormat = "c0"
        Me.bes_sum.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bes_sum.EditFormat.CustomFormat = "c0"
        Me.bes_sum.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.bes_sum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bes_sum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bes_sum.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.bes_sum.Location = New System.Drawing.Point(16, 4)
        Me.bes_sum.Margin = New System.Windows.Forms.Padding(4)
        Me.bes_sum.Name = "bes_sum"
        Me.bes_sum.NullText = "0"
        Me.bes_sum.ReadOnly = True
        Me.bes_sum.Size = New System.Drawing.Size(132, 21)
        Me.bes_sum.TabIndex = 4
        Me.bes_sum.Tag = Nothing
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
        Me.bed_sum_tb.Location = New System.Drawing.Point(238, 4)
        Me.bed_sum_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.bed_sum_tb.Name = "bed_sum_tb"
        Me.bed_sum_tb.NullText = "0"
        Me.bed_sum_tb.ReadOnly = True
        Me.bed_sum_tb.Size = New System.Drawing.Size(132, 21)
        Me.bed_sum_tb.TabIndex = 3
        Me.bed_sum_tb.Tag = Nothing
        '
        'form_type_lbl
        '
        Me.form_type_lbl.AutoSize = True
        Me.form_type_lbl.Location = New System.Drawing.Point(852, 47)
        Me.form_type_lbl.Name = "form_type_lbl"
        Me.form_type_lbl.Size = New System.Drawing.Size(64, 14)
        Me.form_type_lbl.TabIndex = 711
        Me.form_type_lbl.Text = "form_type"
        '
        'gh_common_rep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(803, 531)
        Me.Controls.Add(Me.form_type_lbl)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "gh_common_rep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش عملکرد و فعالیت های روزانه"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gh_rooznamehBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.mandeh_sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bes_sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bed_sum_tb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Gh_rooznamehBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gh_rooznamehTableAdapter As zaltatra.cyvoroTableAdapters.gh_rooznamehTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents to_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents from_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents tashkhis_tb As System.Windows.Forms.Label
    Friend WithEvents mandeh_sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents bes_sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents bed_sum_tb As C1.Win.C1Input.C1TextBox
    Friend WithEvents row_countt As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents form_type_lbl As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
