<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class min_balance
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
        Dim MablaqLabel As System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.vam_mablaq = New C1.Win.C1Input.C1TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.desc_tb = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        MablaqLabel = New System.Windows.Forms.Label
        CType(Me.vam_mablaq, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'MablaqLabel
        '
        MablaqLabel.AutoSize = True
        MablaqLabel.Location = New System.Drawing.Point(253, 65)
        MablaqLabel.Name = "MablaqLabel"
        MablaqLabel.Size = New System.Drawing.Size(121, 14)
        MablaqLabel.TabIndex = 499
        MablaqLabel.Text = "مبلغ غیر قابل برداشت:"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(12, 177)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(77, 31)
        Me.Button2.TabIndex = 497
        Me.Button2.Text = "انصراف Esc"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(273, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 31)
        Me.Button1.TabIndex = 496
        Me.Button1.Text = "تایید Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'vam_mablaq
        '
        Me.vam_mablaq.DataType = GetType(Double)
        Me.vam_mablaq.DisableOnNoData = False
        Me.vam_mablaq.DisplayFormat.CustomFormat = "c0"
        Me.vam_mablaq.DisplayFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.vam_mablaq.EditFormat.CustomFormat = "c0"
        Me.vam_mablaq.EditFormat.Inherit = CType(218, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.vam_mablaq.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.vam_mablaq.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.vam_mablaq.Location = New System.Drawing.Point(77, 65)
        Me.vam_mablaq.Margin = New System.Windows.Forms.Padding(4)
        Me.vam_mablaq.Name = "vam_mablaq"
        Me.vam_mablaq.NullText = "0"
        Me.vam_mablaq.Size = New System.Drawing.Size(172, 23)
        Me.vam_mablaq.TabIndex = 498
        Me.vam_mablaq.Tag = Nothing
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(377, 47)
        Me.Panel6.TabIndex = 500
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(-1, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(373, 41)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "در قسمت زیر مبلغ غیر قابل برداشت را وارد نمایید. بطور پیش فرض صفر می باشد یعنی م" & _
            "شتری می تواند همه موجودی خود را برداشت نماید"
        '
        'desc_tb
        '
        Me.desc_tb.Location = New System.Drawing.Point(12, 95)
        Me.desc_tb.MaxLength = 200
        Me.desc_tb.Multiline = True
        Me.desc_tb.Name = "desc_tb"
        Me.desc_tb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.desc_tb.Size = New System.Drawing.Size(237, 52)
        Me.desc_tb.TabIndex = 501
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(-12, 162)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(404, 1)
        Me.Panel1.TabIndex = 502
        '
        'min_balance
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(377, 217)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.desc_tb)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.vam_mablaq)
        Me.Controls.Add(MablaqLabel)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "min_balance"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "موجودی غیر قابل برداشت ( مسدودی حساب)"
        CType(Me.vam_mablaq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents vam_mablaq As C1.Win.C1Input.C1TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents desc_tb As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
