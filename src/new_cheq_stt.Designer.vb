<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class new_cheq_stt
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.main_menuTextBox1 = New System.Windows.Forms.TextBox
        Me.sub_menuTextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.bahmane_esar = New System.Windows.Forms.ToolStripMenuItem
        Me.eqtesade_novin = New System.Windows.Forms.ToolStripMenuItem
        Me.markazi = New System.Windows.Forms.ToolStripMenuItem
        Me.saman = New System.Windows.Forms.ToolStripMenuItem
        Me.sina = New System.Windows.Forms.ToolStripMenuItem
        Me.tat = New System.Windows.Forms.ToolStripMenuItem
        Me.toseeh_eslami = New System.Windows.Forms.ToolStripMenuItem
        Me.toseh_taavon = New System.Windows.Forms.ToolStripMenuItem
        Me.sayer = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.ch_name = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(278, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "آرم بانک:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(275, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "نام منوی اصلی:"
        '
        'main_menuTextBox1
        '
        Me.main_menuTextBox1.Location = New System.Drawing.Point(17, 14)
        Me.main_menuTextBox1.Name = "main_menuTextBox1"
        Me.main_menuTextBox1.Size = New System.Drawing.Size(256, 22)
        Me.main_menuTextBox1.TabIndex = 3
        Me.main_menuTextBox1.Text = "بانک جدید 1"
        '
        'sub_menuTextBox2
        '
        Me.sub_menuTextBox2.Location = New System.Drawing.Point(17, 42)
        Me.sub_menuTextBox2.Name = "sub_menuTextBox2"
        Me.sub_menuTextBox2.Size = New System.Drawing.Size(256, 22)
        Me.sub_menuTextBox2.TabIndex = 5
        Me.sub_menuTextBox2.Text = "ابعاد 16.8 د ر8.5 سانتی متر"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(275, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "نام منوی فرعی:"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bahmane_esar, Me.eqtesade_novin, Me.markazi, Me.saman, Me.sina, Me.tat, Me.toseeh_eslami, Me.toseh_taavon, Me.sayer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(141, 202)
        '
        'bahmane_esar
        '
        Me.bahmane_esar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bahmane_esar.Name = "bahmane_esar"
        Me.bahmane_esar.Size = New System.Drawing.Size(140, 22)
        Me.bahmane_esar.Text = "بهمن ایثار"
        '
        'eqtesade_novin
        '
        Me.eqtesade_novin.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.eqtesade_novin.Name = "eqtesade_novin"
        Me.eqtesade_novin.Size = New System.Drawing.Size(140, 22)
        Me.eqtesade_novin.Text = "اقتصاد نوین"
        '
        'markazi
        '
        Me.markazi.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.markazi.Name = "markazi"
        Me.markazi.Size = New System.Drawing.Size(140, 22)
        Me.markazi.Text = "مرکزی"
        '
        'saman
        '
        Me.saman.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.saman.Name = "saman"
        Me.saman.Size = New System.Drawing.Size(140, 22)
        Me.saman.Text = "سامان"
        '
        'sina
        '
        Me.sina.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sina.Name = "sina"
        Me.sina.Size = New System.Drawing.Size(140, 22)
        Me.sina.Text = "سینا"
        '
        'tat
        '
        Me.tat.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tat.Name = "tat"
        Me.tat.Size = New System.Drawing.Size(140, 22)
        Me.tat.Text = "تات"
        '
        'toseeh_eslami
        '
        Me.toseeh_eslami.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.toseeh_eslami.Name = "toseeh_eslami"
        Me.toseeh_eslami.Size = New System.Drawing.Size(140, 22)
        Me.toseeh_eslami.Text = "توسعه اسلامی"
        '
        'toseh_taavon
        '
        Me.toseh_taavon.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.toseh_taavon.Name = "toseh_taavon"
        Me.toseh_taavon.Size = New System.Drawing.Size(140, 22)
        Me.toseh_taavon.Text = "توسعه تعاون"
        '
        'sayer
        '
        Me.sayer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.sayer.Name = "sayer"
        Me.sayer.Size = New System.Drawing.Size(140, 22)
        Me.sayer.Text = "سایر بانک ها"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(239, 145)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 31)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "ذخیره تغییرات F5"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(537, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 662
        Me.Label4.Text = "نام چک:"
        '
        'ch_name
        '
        Me.ch_name.Location = New System.Drawing.Point(380, 73)
        Me.ch_name.Name = "ch_name"
        Me.ch_name.ReadOnly = True
        Me.ch_name.Size = New System.Drawing.Size(155, 22)
        Me.ch_name.TabIndex = 663
        Me.ch_name.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(-5, 132)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(373, 1)
        Me.Panel1.TabIndex = 664
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(389, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 14)
        Me.Label5.TabIndex = 665
        Me.Label5.Text = "Label5"
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.o_sayer
        Me.Button2.Location = New System.Drawing.Point(22, 80)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(250, 43)
        Me.Button2.TabIndex = 713
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(17, 145)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 31)
        Me.Button5.TabIndex = 712
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button4.Image = My.Resources.Resources.gear_32
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(119, 145)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(114, 31)
        Me.Button4.TabIndex = 661
        Me.Button4.Text = "تنظیمات چک F3"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'new_cheq_stt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(370, 192)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ch_name)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.main_menuTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sub_menuTextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "new_cheq_stt"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات چک جدید"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents main_menuTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents sub_menuTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents bahmane_esar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eqtesade_novin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents markazi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents saman As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toseeh_eslami As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toseh_taavon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sayer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ch_name As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
