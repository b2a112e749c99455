Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class moed_show_form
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
        Dim Label2 As System.Windows.Forms.Label
        Me.InfoDataGridView = New System.Windows.Forms.DataGridView
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Cyvoro2 = New zaltatra.cyvoro2
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoTableAdapter = New zaltatra.cyvoro2TableAdapters.infoTableAdapter
        Me.Button3 = New System.Windows.Forms.Button
        Me.num_TextBox1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Label2 = New System.Windows.Forms.Label
        CType(Me.InfoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(801, 59)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(51, 14)
        Label2.TabIndex = 665
        Label2.Text = "کد سند:"
        '
        'InfoDataGridView
        '
        Me.InfoDataGridView.AllowUserToAddRows = False
        Me.InfoDataGridView.AllowUserToDeleteRows = False
        Me.InfoDataGridView.AllowUserToOrderColumns = True
        Me.InfoDataGridView.BackgroundColor = System.Drawing.Color.Silver
        Me.InfoDataGridView.Location = New System.Drawing.Point(6, 50)
        Me.InfoDataGridView.Name = "InfoDataGridView"
        Me.InfoDataGridView.ReadOnly = True
        Me.InfoDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InfoDataGridView.Size = New System.Drawing.Size(716, 338)
        Me.InfoDataGridView.TabIndex = 2
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(276, 2)
        Me.MaskedTextBox1.Mask = "0000/99/99"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(91, 22)
        Me.MaskedTextBox1.TabIndex = 322
        Me.MaskedTextBox1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.Location = New System.Drawing.Point(751, 96)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(126, 17)
        Me.RadioButton1.TabIndex = 324
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "نمایش چک های امروز"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton2.Location = New System.Drawing.Point(796, 142)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton2.TabIndex = 325
        Me.RadioButton2.Text = "تاریخ دلخواه:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(715, 50)
        Me.GroupBox1.TabIndex = 326
        Me.GroupBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.MaskedTextBox2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.Panel1.Location = New System.Drawing.Point(17, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 29)
        Me.Panel1.TabIndex = 333
        Me.Panel1.Visible = False
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(94, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 25)
        Me.Button4.TabIndex = 662
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(233, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 332
        Me.Label4.Text = "تا تاریخ:"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaskedTextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox2.Location = New System.Drawing.Point(140, 3)
        Me.MaskedTextBox2.Mask = "0000/99/99"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(91, 22)
        Me.MaskedTextBox2.TabIndex = 331
        Me.MaskedTextBox2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(371, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 330
        Me.Label3.Text = "از تاریخ:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(2, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 26)
        Me.Button1.TabIndex = 327
        Me.Button1.Text = "نمایش"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"نمایش چک های امروز", "نمایش کلیه چک ها", "تاریخ دلخواه"})
        Me.ComboBox1.Location = New System.Drawing.Point(434, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox1.TabIndex = 329
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(589, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 328
        Me.Label1.Text = "نمایش چک ها بر اساس:"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton3.Location = New System.Drawing.Point(765, 119)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(112, 17)
        Me.RadioButton3.TabIndex = 326
        Me.RadioButton3.Text = "نمایش کلیه چک ها"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InfoBindingSource
        '
        Me.InfoBindingSource.DataMember = "info"
        Me.InfoBindingSource.DataSource = Me.Cyvoro2
        '
        'InfoTableAdapter
        '
        Me.InfoTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(552, 394)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 32)
        Me.Button3.TabIndex = 664
        Me.Button3.Text = "تغییر وضعیت چک انتخاب شده"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'num_TextBox1
        '
        Me.num_TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.num_TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "num", True))
        Me.num_TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.num_TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.num_TextBox1.Location = New System.Drawing.Point(745, 56)
        Me.num_TextBox1.Name = "num_TextBox1"
        Me.num_TextBox1.ReadOnly = True
        Me.num_TextBox1.Size = New System.Drawing.Size(50, 22)
        Me.num_TextBox1.TabIndex = 666
        Me.num_TextBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.printer11
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button2.Location = New System.Drawing.Point(6, 395)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 31)
        Me.Button2.TabIndex = 667
        Me.Button2.Text = "چاپ لیست"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(117, 397)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 29)
        Me.Button5.TabIndex = 710
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'moed_show_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(728, 435)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.num_TextBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.InfoDataGridView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "moed_show_form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "موعد چک ها"
        CType(Me.InfoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InfoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents InfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoro2TableAdapters.infoTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents num_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
