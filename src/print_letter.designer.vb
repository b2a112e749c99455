<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class print_letter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(print_letter))
        Me.SimpleButton8 = New System.Windows.Forms.Button
        Me.SimpleButton7 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton8.Image = CType(resources.GetObject("SimpleButton8.Image"), System.Drawing.Image)
        Me.SimpleButton8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpleButton8.Location = New System.Drawing.Point(48, 14)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(170, 34)
        Me.SimpleButton8.TabIndex = 4
        Me.SimpleButton8.TabStop = False
        Me.SimpleButton8.Text = "چاپ پاکت نامه F2"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton7.Image = My.Resources.Resources.PrintSetupHS
        Me.SimpleButton7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpleButton7.Location = New System.Drawing.Point(48, 57)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(170, 34)
        Me.SimpleButton7.TabIndex = 3
        Me.SimpleButton7.TabStop = False
        Me.SimpleButton7.Text = "تنظیمات چاپ پاکت نامه F3"
        '
        'print_letter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(267, 109)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "print_letter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "چاپ بر روی چک"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton8 As System.Windows.Forms.Button
    Friend WithEvents SimpleButton7 As System.Windows.Forms.Button
End Class
