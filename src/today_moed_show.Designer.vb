<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class today_moed_show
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
        Me.Cyvoro2 = New zaltatra.cyvoro2
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InfoTableAdapter = New zaltatra.cyvoro2TableAdapters.infoTableAdapter
        Me.Button3 = New System.Windows.Forms.Button
        Me.num_TextBox1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Label2 = New System.Windows.Forms.Label
        CType(Me.InfoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        Me.InfoDataGridView.Location = New System.Drawing.Point(6, 37)
        Me.InfoDataGridView.Name = "InfoDataGridView"
        Me.InfoDataGridView.ReadOnly = True
        Me.InfoDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InfoDataGridView.Size = New System.Drawing.Size(716, 338)
        Me.InfoDataGridView.TabIndex = 2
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
        Me.Button3.Location = New System.Drawing.Point(568, 382)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(154, 32)
        Me.Button3.TabIndex = 664
        Me.Button3.Text = "تغیروضعیت چک انتخابی"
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
        Me.Button2.Location = New System.Drawing.Point(113, 383)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 31)
        Me.Button2.TabIndex = 667
        Me.Button2.Text = "چاپ لیست"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(716, 33)
        Me.Panel1.TabIndex = 668
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(702, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "کاربر گرامی: لیست زیر مشخصات چک هایی است که موعد آنها نزدیک است یا فرا رسیده است " & _
            ". لطفا آنها را تعیین وضعیت نمایید تا این پنجره را دیگر نبینید"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 382)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 32)
        Me.Button1.TabIndex = 669
        Me.Button1.Text = "تنظیمات هشدار"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(226, 383)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 29)
        Me.Button5.TabIndex = 711
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'today_moed_show
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(728, 428)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.num_TextBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.InfoDataGridView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "today_moed_show"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "موعد چک ها"
        CType(Me.InfoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InfoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents InfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoro2TableAdapters.infoTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents num_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
