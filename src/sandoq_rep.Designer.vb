<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sandoq_rep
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
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Cyvoro = New zaltatra.cyvoro
        Me.SandoqTableAdapter = New zaltatra.cyvoroTableAdapters.sandoqTableAdapter
        Me.sandoq_code = New System.Windows.Forms.TextBox
        Me.SandoqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Rep = New zaltatra.rep
        Me.Total_sandoq_repBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Total_sandoq_repTableAdapter = New zaltatra.repTableAdapters.total_sandoq_repTableAdapter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SandoqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Rep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total_sandoq_repBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Location = New System.Drawing.Point(450, 83)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(59, 13)
        Label4.TabIndex = 328
        Label4.Text = "کد صندوق:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(170, 14)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(61, 13)
        Label3.TabIndex = 327
        Label3.Text = "نام صندوق:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(173, 35)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(17, 13)
        Label1.TabIndex = 334
        Label1.Text = "تا:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(173, 7)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(42, 13)
        Label2.TabIndex = 333
        Label2.Text = "از تاریخ:"
        '
        'Button1
        '
        Me.Button1.Image = Global.zaltatra.My.Resources.Resources.PrintHS
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(130, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "چاپ گزارش F7"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SandoqTableAdapter
        '
        Me.SandoqTableAdapter.ClearBeforeFill = True
        '
        'sandoq_code
        '
        Me.sandoq_code.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sandoq_code.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sandoq_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sandoq_code.Location = New System.Drawing.Point(314, 78)
        Me.sandoq_code.Name = "sandoq_code"
        Me.sandoq_code.ReadOnly = True
        Me.sandoq_code.Size = New System.Drawing.Size(132, 23)
        Me.sandoq_code.TabIndex = 330
        Me.sandoq_code.TabStop = False
        '
        'SandoqBindingSource
        '
        Me.SandoqBindingSource.DataMember = "sandoq"
        Me.SandoqBindingSource.DataSource = Me.Cyvoro
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DataSource = Me.SandoqBindingSource
        Me.ComboBox1.DisplayMember = "sandoq_name"
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(19, 9)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(149, 24)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.ValueMember = "num"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaskedTextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox2.Location = New System.Drawing.Point(20, 31)
        Me.MaskedTextBox2.Mask = "0000/99/99"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(149, 23)
        Me.MaskedTextBox2.TabIndex = 2
        Me.MaskedTextBox2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(20, 3)
        Me.MaskedTextBox1.Mask = "0000/99/99"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(149, 23)
        Me.MaskedTextBox1.TabIndex = 1
        Me.MaskedTextBox1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(9, 62)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(238, 43)
        Me.Panel1.TabIndex = 335
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(110, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(125, 17)
        Me.RadioButton1.TabIndex = 335
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "کارکرد کلیه صندوق ها"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(115, 39)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(120, 17)
        Me.RadioButton2.TabIndex = 336
        Me.RadioButton2.Text = "کارکرد صندوق دلخواه"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Rep
        '
        Me.Rep.DataSetName = "rep"
        Me.Rep.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Total_sandoq_repBindingSource
        '
        Me.Total_sandoq_repBindingSource.DataMember = "total_sandoq_rep"
        Me.Total_sandoq_repBindingSource.DataSource = Me.Rep
        '
        'Total_sandoq_repTableAdapter
        '
        Me.Total_sandoq_repTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.MaskedTextBox1)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.MaskedTextBox2)
        Me.Panel2.Location = New System.Drawing.Point(9, 112)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(241, 96)
        Me.Panel2.TabIndex = 337
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(39, 67)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(132, 18)
        Me.CheckBox1.TabIndex = 335
        Me.CheckBox1.Text = "گزارش از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'sandoq_rep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(260, 258)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.sandoq_code)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sandoq_rep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش صندوق"
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SandoqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Rep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total_sandoq_repBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents SandoqTableAdapter As zaltatra.cyvoroTableAdapters.sandoqTableAdapter
    Friend WithEvents sandoq_code As System.Windows.Forms.TextBox
    Friend WithEvents SandoqBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Rep As zaltatra.rep
    Friend WithEvents Total_sandoq_repBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Total_sandoq_repTableAdapter As zaltatra.repTableAdapters.total_sandoq_repTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
