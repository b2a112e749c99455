<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class print_selection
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cheque_list = New System.Windows.Forms.ListBox
        Me.preview_butt = New System.Windows.Forms.Button
        Me.letter_butt = New System.Windows.Forms.Button
        Me.dastoor_butt = New System.Windows.Forms.Button
        Me.new_cheq_butt = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "نوع چک (بانک) را انتخاب کنید:"
        '
        'cheque_list
        '
        Me.cheque_list.FormattingEnabled = True
        Me.cheque_list.Items.AddRange(New Object() {"صادرات-1", "صادرات-2", "توسعه صادرات-1", "ملی-1", "ملی-2", "ملی-3", "ملی-4", "ملت-1", "ملت-2", "ملت-3", "مهر-1", "مهر-2", "تجارت-1", "تجارت-2", "سپه-1", "سپه-2", "سپه-3", "سپه-4", "رفاه-1", "رفاه-2", "مسکن-1", "مسکن-2", "کشاورزی-1", "کشاورزی-2", "کشاورزی-3", "پارسیان-1", "صنعت و معدن-1", "انصارالمجاهدین-1", "میقات-1", "پاسارگاد-1", "پاسارگاد-2", "پست بانک-1", "چک جدید دولتی 1", "چک جدید دولتی 2", "چک جدید غیر دولتی 1", "چک جدید غیر دولتی 2"})
        Me.cheque_list.Location = New System.Drawing.Point(12, 28)
        Me.cheque_list.Name = "cheque_list"
        Me.cheque_list.Size = New System.Drawing.Size(200, 277)
        Me.cheque_list.TabIndex = 1
        '
        'preview_butt
        '
        Me.preview_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.preview_butt.Location = New System.Drawing.Point(222, 28)
        Me.preview_butt.Name = "preview_butt"
        Me.preview_butt.Size = New System.Drawing.Size(170, 34)
        Me.preview_butt.TabIndex = 2
        Me.preview_butt.TabStop = False
        Me.preview_butt.Text = "چاپ روی چک F2"
        '
        'letter_butt
        '
        Me.letter_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.letter_butt.Location = New System.Drawing.Point(222, 71)
        Me.letter_butt.Name = "letter_butt"
        Me.letter_butt.Size = New System.Drawing.Size(170, 34)
        Me.letter_butt.TabIndex = 3
        Me.letter_butt.TabStop = False
        Me.letter_butt.Text = "چاپ پاکت نامه F3"
        '
        'dastoor_butt
        '
        Me.dastoor_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dastoor_butt.Location = New System.Drawing.Point(222, 114)
        Me.dastoor_butt.Name = "dastoor_butt"
        Me.dastoor_butt.Size = New System.Drawing.Size(170, 34)
        Me.dastoor_butt.TabIndex = 4
        Me.dastoor_butt.TabStop = False
        Me.dastoor_butt.Text = "چاپ دستور پرداخت F4"
        '
        'new_cheq_butt
        '
        Me.new_cheq_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.new_cheq_butt.Location = New System.Drawing.Point(222, 157)
        Me.new_cheq_butt.Name = "new_cheq_butt"
        Me.new_cheq_butt.Size = New System.Drawing.Size(170, 34)
        Me.new_cheq_butt.TabIndex = 5
        Me.new_cheq_butt.TabStop = False
        Me.new_cheq_butt.Text = "تنظیمات چک F5"
        '
        'print_selection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(404, 317)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cheque_list)
        Me.Controls.Add(Me.preview_butt)
        Me.Controls.Add(Me.letter_butt)
        Me.Controls.Add(Me.dastoor_butt)
        Me.Controls.Add(Me.new_cheq_butt)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "print_selection"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "چاپ بر روی چک"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cheque_list As System.Windows.Forms.ListBox
    Friend WithEvents preview_butt As System.Windows.Forms.Button
    Friend WithEvents letter_butt As System.Windows.Forms.Button
    Friend WithEvents dastoor_butt As System.Windows.Forms.Button
    Friend WithEvents new_cheq_butt As System.Windows.Forms.Button
End Class
