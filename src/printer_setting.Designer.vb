<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class printer_setting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(printer_setting))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.Label5 = New System.Windows.Forms.Label
        Me.right_tolerans = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.up_tolerans = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.left_rb = New System.Windows.Forms.RadioButton
        Me.center_rb = New System.Windows.Forms.RadioButton
        Me.right_rb = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.SimpleButton4 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.right_tolerans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.up_tolerans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.PanelControl6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.right_tolerans)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.up_tolerans)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PanelControl5)
        Me.Panel1.Controls.Add(Me.left_rb)
        Me.Panel1.Controls.Add(Me.center_rb)
        Me.Panel1.Controls.Add(Me.right_rb)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(467, 209)
        Me.Panel1.TabIndex = 641
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(150, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(286, 14)
        Me.Label6.TabIndex = 643
        Me.Label6.Text = "این قسمت در نسخه 5  و یا بالاتر قابل دسترسی است "
        '
        'PanelControl6
        '
        Me.PanelControl6.Location = New System.Drawing.Point(4, 181)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(458, 2)
        Me.PanelControl6.TabIndex = 639
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(78, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 14)
        Me.Label5.TabIndex = 638
        Me.Label5.Text = "خطا از سمت راست چک:"
        '
        'right_tolerans
        '
        Me.right_tolerans.Location = New System.Drawing.Point(13, 138)
        Me.right_tolerans.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.right_tolerans.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.right_tolerans.Name = "right_tolerans"
        Me.right_tolerans.Size = New System.Drawing.Size(63, 22)
        Me.right_tolerans.TabIndex = 637
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(295, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 14)
        Me.Label4.TabIndex = 636
        Me.Label4.Text = "خطا از بالای چک (میلیمتر):"
        '
        'up_tolerans
        '
        Me.up_tolerans.Location = New System.Drawing.Point(228, 139)
        Me.up_tolerans.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.up_tolerans.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.up_tolerans.Name = "up_tolerans"
        Me.up_tolerans.Size = New System.Drawing.Size(66, 22)
        Me.up_tolerans.TabIndex = 635
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(234, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 14)
        Me.Label3.TabIndex = 634
        Me.Label3.Text = "اندازه خطای همیشگی چاپگر(کالیبره):"
        '
        'PanelControl5
        '
        Me.PanelControl5.Location = New System.Drawing.Point(4, 108)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(458, 2)
        Me.PanelControl5.TabIndex = 633
        '
        'left_rb
        '
        Me.left_rb.AutoSize = True
        Me.left_rb.Location = New System.Drawing.Point(109, 74)
        Me.left_rb.Name = "left_rb"
        Me.left_rb.Size = New System.Drawing.Size(93, 18)
        Me.left_rb.TabIndex = 632
        Me.left_rb.Tag = "9999"
        Me.left_rb.Text = "از سمت چپ "
        Me.left_rb.UseVisualStyleBackColor = True
        '
        'center_rb
        '
        Me.center_rb.AutoSize = True
        Me.center_rb.Checked = True
        Me.center_rb.Location = New System.Drawing.Point(234, 74)
        Me.center_rb.Name = "center_rb"
        Me.center_rb.Size = New System.Drawing.Size(65, 18)
        Me.center_rb.TabIndex = 631
        Me.center_rb.TabStop = True
        Me.center_rb.Tag = "9999"
        Me.center_rb.Text = "از وسط "
        Me.center_rb.UseVisualStyleBackColor = True
        '
        'right_rb
        '
        Me.right_rb.AutoSize = True
        Me.right_rb.Location = New System.Drawing.Point(335, 74)
        Me.right_rb.Name = "right_rb"
        Me.right_rb.Size = New System.Drawing.Size(100, 18)
        Me.right_rb.TabIndex = 630
        Me.right_rb.Tag = "9999"
        Me.right_rb.Text = "از سمت راست"
        Me.right_rb.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(290, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 14)
        Me.Label2.TabIndex = 629
        Me.Label2.Text = "محل قراردادن چک در چاپگر:"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton4.Image = CType(resources.GetObject("SimpleButton4.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(335, 222)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(138, 45)
        Me.SimpleButton4.TabIndex = 642
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Text = " ذخیره تغییرات "
        Me.SimpleButton4.UseVisualStyleBackColor = False
        '
        'printer_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(476, 279)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "printer_setting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات چاپگر"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.right_tolerans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.up_tolerans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents right_tolerans As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents up_tolerans As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents left_rb As System.Windows.Forms.RadioButton
    Friend WithEvents center_rb As System.Windows.Forms.RadioButton
    Friend WithEvents right_rb As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton4 As System.Windows.Forms.Button
End Class
