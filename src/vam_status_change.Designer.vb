<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vam_status_change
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
Dim Vam_statusLabel As System.Windows.Forms.Label
Dim Label4 As System.Windows.Forms.Label
Dim Label2 As System.Windows.Forms.Label
Dim Label3 As System.Windows.Forms.Label
Me.Cyvoro = New zaltatra.cyvoro
Me.VamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.VamTableAdapter = New zaltatra.cyvoroTableAdapters.vamTableAdapter
Me.Vam_statusComboBox = New System.Windows.Forms.ComboBox
Me.TextBox1 = New System.Windows.Forms.TextBox
Me.take_date_tb = New System.Windows.Forms.MaskedTextBox
Me.TextBox2 = New System.Windows.Forms.TextBox
Me.Button2 = New System.Windows.Forms.Button
Me.Button1 = New System.Windows.Forms.Button
Me.Panel1 = New System.Windows.Forms.Panel
Me.Button4 = New System.Windows.Forms.Button
Vam_statusLabel = New System.Windows.Forms.Label
Label4 = New System.Windows.Forms.Label
Label2 = New System.Windows.Forms.Label
Label3 = New System.Windows.Forms.Label
CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'Vam_statusLabel
'
Vam_statusLabel.AutoSize = True
Vam_statusLabel.Location = New System.Drawing.Point(371, 46)
Vam_statusLabel.Name = "Vam_statusLabel"
Vam_statusLabel.Size = New System.Drawing.Size(65, 14)
Vam_statusLabel.TabIndex = 1
Vam_statusLabel.Text = "وضعیت وام:"
'
'Label4
'
Label4.AutoSize = True
Label4.Location = New System.Drawing.Point(371, 99)
Label4.Name = "Label4"
Label4.Size = New System.Drawing.Size(54, 14)
Label4.TabIndex = 603
Label4.Text = "توضیحات:"
'
'Label2
'
Label2.AutoSize = True
Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
Label2.Location = New System.Drawing.Point(371, 73)
Label2.Name = "Label2"
Label2.Size = New System.Drawing.Size(68, 14)
Label2.TabIndex = 602
Label2.Text = "تاریخ تسویه:"
'
'Label3
'
Label3.AutoSize = True
Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
Label3.Location = New System.Drawing.Point(371, 16)
Label3.Name = "Label3"
Label3.Size = New System.Drawing.Size(63, 14)
Label3.TabIndex = 604
Label3.Text = "شماره وام:"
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
'Vam_statusComboBox
'
Me.Vam_statusComboBox.Cursor = System.Windows.Forms.Cursors.Hand
Me.Vam_statusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "vam_status", True))
Me.Vam_statusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.Vam_statusComboBox.FormattingEnabled = True
Me.Vam_statusComboBox.Items.AddRange(New Object() {"تسویه شد", "تسویه نشده"})
Me.Vam_statusComboBox.Location = New System.Drawing.Point(234, 42)
Me.Vam_statusComboBox.Name = "Vam_statusComboBox"
Me.Vam_statusComboBox.Size = New System.Drawing.Size(133, 22)
Me.Vam_statusComboBox.TabIndex = 0
'
'TextBox1
'
Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "vam_tasvieh_desc", True))
Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
Me.TextBox1.Location = New System.Drawing.Point(12, 99)
Me.TextBox1.MaxLength = 1000
Me.TextBox1.Multiline = True
Me.TextBox1.Name = "TextBox1"
Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
Me.TextBox1.Size = New System.Drawing.Size(355, 107)
Me.TextBox1.TabIndex = 2
'
'take_date_tb
'
Me.take_date_tb.BackColor = System.Drawing.Color.White
Me.take_date_tb.Culture = New System.Globalization.CultureInfo("en-US")
Me.take_date_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "vam_tasvieh_date", True))
Me.take_date_tb.Font = New System.Drawing.Font("Tahoma", 9.0!)
Me.take_date_tb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.take_date_tb.Location = New System.Drawing.Point(234, 70)
Me.take_date_tb.Mask = "0000/99/99"
Me.take_date_tb.Name = "take_date_tb"
Me.take_date_tb.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
Me.take_date_tb.Size = New System.Drawing.Size(133, 22)
Me.take_date_tb.TabIndex = 1
Me.take_date_tb.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
'
'TextBox2
'
Me.TextBox2.BackColor = System.Drawing.Color.LightSteelBlue
Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VamBindingSource, "num", True))
Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
Me.TextBox2.Location = New System.Drawing.Point(234, 14)
Me.TextBox2.MaxLength = 50
Me.TextBox2.Name = "TextBox2"
Me.TextBox2.ReadOnly = True
Me.TextBox2.Size = New System.Drawing.Size(133, 22)
Me.TextBox2.TabIndex = 605
Me.TextBox2.TabStop = False
'
'Button2
'
Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
Me.Button2.Location = New System.Drawing.Point(12, 238)
Me.Button2.Name = "Button2"
Me.Button2.Size = New System.Drawing.Size(98, 31)
Me.Button2.TabIndex = 3
Me.Button2.Text = "انصراف Esc"
Me.Button2.UseVisualStyleBackColor = True
'
'Button1
'
Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
Me.Button1.Location = New System.Drawing.Point(311, 238)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(114, 31)
Me.Button1.TabIndex = 4
Me.Button1.Text = "ذخیره تغییرات F5"
Me.Button1.UseVisualStyleBackColor = True
'
'Panel1
'
Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel1.Location = New System.Drawing.Point(22, 222)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(406, 1)
Me.Panel1.TabIndex = 608
'
'Button4
'
Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
Me.Button4.Location = New System.Drawing.Point(187, 70)
Me.Button4.Name = "Button4"
Me.Button4.Size = New System.Drawing.Size(41, 24)
Me.Button4.TabIndex = 609
Me.Button4.Text = "امروز"
Me.Button4.UseVisualStyleBackColor = True
'
'vam_status_change
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.LightSteelBlue
Me.ClientSize = New System.Drawing.Size(445, 282)
Me.Controls.Add(Me.Button4)
Me.Controls.Add(Me.Panel1)
Me.Controls.Add(Me.Button2)
Me.Controls.Add(Me.Button1)
Me.Controls.Add(Me.TextBox2)
Me.Controls.Add(Label3)
Me.Controls.Add(Label4)
Me.Controls.Add(Me.TextBox1)
Me.Controls.Add(Me.take_date_tb)
Me.Controls.Add(Label2)
Me.Controls.Add(Vam_statusLabel)
Me.Controls.Add(Me.Vam_statusComboBox)
Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.KeyPreview = True
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "vam_status_change"
Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
Me.ShowIcon = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "تغییر وضعیت وام"
CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.VamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents VamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VamTableAdapter As zaltatra.cyvoroTableAdapters.vamTableAdapter
    Friend WithEvents Vam_statusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents take_date_tb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
