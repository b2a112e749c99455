<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class chart_print_setting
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.paper_orintationCombo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.l_NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.r_NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t_NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.b_NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.l_NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.r_NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b_NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(150, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "جهت کاغذ:"
        '
        'paper_orintationCombo
        '
        Me.paper_orintationCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.paper_orintationCombo.FormattingEnabled = True
        Me.paper_orintationCombo.Items.AddRange(New Object() {"عمودی", "افقی"})
        Me.paper_orintationCombo.Location = New System.Drawing.Point(20, 16)
        Me.paper_orintationCombo.Name = "paper_orintationCombo"
        Me.paper_orintationCombo.Size = New System.Drawing.Size(120, 21)
        Me.paper_orintationCombo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "حاشیه چپ:"
        '
        'l_NumericUpDown2
        '
        Me.l_NumericUpDown2.Location = New System.Drawing.Point(60, 48)
        Me.l_NumericUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.l_NumericUpDown2.Name = "l_NumericUpDown2"
        Me.l_NumericUpDown2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_NumericUpDown2.Size = New System.Drawing.Size(80, 21)
        Me.l_NumericUpDown2.TabIndex = 1
        Me.l_NumericUpDown2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(150, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "حاشیه راست:"
        '
        'r_NumericUpDown1
        '
        Me.r_NumericUpDown1.Location = New System.Drawing.Point(60, 76)
        Me.r_NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.r_NumericUpDown1.Name = "r_NumericUpDown1"
        Me.r_NumericUpDown1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.r_NumericUpDown1.Size = New System.Drawing.Size(80, 21)
        Me.r_NumericUpDown1.TabIndex = 2
        Me.r_NumericUpDown1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(150, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "حاشیه بالا:"
        '
        't_NumericUpDown3
        '
        Me.t_NumericUpDown3.Location = New System.Drawing.Point(60, 104)
        Me.t_NumericUpDown3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.t_NumericUpDown3.Name = "t_NumericUpDown3"
        Me.t_NumericUpDown3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_NumericUpDown3.Size = New System.Drawing.Size(80, 21)
        Me.t_NumericUpDown3.TabIndex = 3
        Me.t_NumericUpDown3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(150, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "حاشیه پایین:"
        '
        'b_NumericUpDown4
        '
        Me.b_NumericUpDown4.Location = New System.Drawing.Point(60, 132)
        Me.b_NumericUpDown4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.b_NumericUpDown4.Name = "b_NumericUpDown4"
        Me.b_NumericUpDown4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b_NumericUpDown4.Size = New System.Drawing.Size(80, 21)
        Me.b_NumericUpDown4.TabIndex = 4
        Me.b_NumericUpDown4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(124, 172)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "تایید Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(20, 172)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "انصراف"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'chart_print_setting
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(244, 212)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.paper_orintationCombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.l_NumericUpDown2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.r_NumericUpDown1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.t_NumericUpDown3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.b_NumericUpDown4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "chart_print_setting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات چاپ نمودار"
        CType(Me.b_NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l_NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents paper_orintationCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents l_NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents r_NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents t_NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents b_NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
