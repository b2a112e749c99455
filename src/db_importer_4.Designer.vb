<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class db_importer_4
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
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.oo = New System.Windows.Forms.OpenFileDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cyvoro = New zaltatra.cyvoro()
        Me.InfoTableAdapter = New zaltatra.cyvoroTableAdapters.infoTableAdapter()
        Me.SandoqTableAdapter = New zaltatra.cyvoroTableAdapters.sandoqTableAdapter()
        Me.Vam_requestTableAdapter = New zaltatra.cyvoroTableAdapters.vam_requestTableAdapter()
        Me.HazinehTableAdapter = New zaltatra.cyvoroTableAdapters.hazinehTableAdapter()
        Me.IncomeTableAdapter = New zaltatra.cyvoroTableAdapters.incomeTableAdapter()
        Me.Sanad_tableTableAdapter = New zaltatra.cyvoroTableAdapters.sanad_tableTableAdapter()
        Me.AqsatTableAdapter = New zaltatra.cyvoroTableAdapters.aqsatTableAdapter()
        Me.GivtakeTableAdapter = New zaltatra.cyvoroTableAdapters.givtakeTableAdapter()
        Me.VamTableAdapter = New zaltatra.cyvoroTableAdapters.vamTableAdapter()
        Me.Vam_zamenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vam_zamenTableAdapter = New zaltatra.cyvoroTableAdapters.vam_zamenTableAdapter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.total_tb = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.percent_tb = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.help_cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2.SuspendLayout()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vam_zamenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.help_cm.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(311, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 33)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "انتخاب فایل دیتا بیس نسخه 4"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(15, 51)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(480, 21)
        Me.TextBox1.TabIndex = 1
        '
        'oo
        '
        Me.oo.FileName = "OpenFileDialog1"
        Me.oo.Filter = "فایل نسخه 4 |*.mdf"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(306, 179)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(189, 33)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "شروع تبدیل اطلاعات"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(483, 96)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "کاربر گرامی: برای انتخاب فایل دیتا بیس  به پوشه نصب صندوق نسخه 4 اورانوس بروید" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " سپس  وارد پوشه( " & _
            "data)شوید آنگاه وارد پوشه (base) شوید و فایل (main.mdf) را انتخاب " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "نمایید" & _
            "  سپس دکمه شروع را بزنید"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(12, 270)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(480, 172)
        Me.ListBox1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(426, 253)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "نتیجه تبدیل:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(-5, 219)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 1)
        Me.Panel1.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(12, 222)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(478, 30)
        Me.Panel2.TabIndex = 623
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(4, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(470, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "اخطار: همه اطلاعاتی که در این برنامه  ثبت کرده اید  هنگام تبدیل پاک خواهد شد."
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InfoTableAdapter
        '
        Me.InfoTableAdapter.ClearBeforeFill = True
        '
        'SandoqTableAdapter
        '
        Me.SandoqTableAdapter.ClearBeforeFill = True
        '
        'Vam_requestTableAdapter
        '
        Me.Vam_requestTableAdapter.ClearBeforeFill = True
        '
        'HazinehTableAdapter
        '
        Me.HazinehTableAdapter.ClearBeforeFill = True
        '
        'IncomeTableAdapter
        '
        Me.IncomeTableAdapter.ClearBeforeFill = True
        '
        'Sanad_tableTableAdapter
        '
        Me.Sanad_tableTableAdapter.ClearBeforeFill = True
        '
        'AqsatTableAdapter
        '
        Me.AqsatTableAdapter.ClearBeforeFill = True
        '
        'GivtakeTableAdapter
        '
        Me.GivtakeTableAdapter.ClearBeforeFill = True
        '
        'VamTableAdapter
        '
        Me.VamTableAdapter.ClearBeforeFill = True
        '
        'Vam_zamenBindingSource
        '
        Me.Vam_zamenBindingSource.DataMember = "vam_zamen"
        Me.Vam_zamenBindingSource.DataSource = Me.Cyvoro
        '
        'Vam_zamenTableAdapter
        '
        Me.Vam_zamenTableAdapter.ClearBeforeFill = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.ProgressBar2)
        Me.Panel3.Controls.Add(Me.ProgressBar1)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.total_tb)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.percent_tb)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(145, 108)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(205, 112)
        Me.Panel3.TabIndex = 624
        Me.Panel3.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(3, 97)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(201, 11)
        Me.ProgressBar2.TabIndex = 9
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(2, 83)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(201, 11)
        Me.ProgressBar1.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(-4, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(204, 26)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "در حال تبدیل اطلاعات  ..."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'total_tb
        '
        Me.total_tb.Location = New System.Drawing.Point(14, 58)
        Me.total_tb.Name = "total_tb"
        Me.total_tb.Size = New System.Drawing.Size(66, 20)
        Me.total_tb.TabIndex = 3
        Me.total_tb.Text = "0"
        Me.total_tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(86, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 14)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "از"
        '
        'percent_tb
        '
        Me.percent_tb.Location = New System.Drawing.Point(99, 58)
        Me.percent_tb.Name = "percent_tb"
        Me.percent_tb.Size = New System.Drawing.Size(59, 20)
        Me.percent_tb.TabIndex = 1
        Me.percent_tb.Text = "0"
        Me.percent_tb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(161, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "تعداد:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(-1, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(204, 26)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "لطفا صبور باشید"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.help__2_
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(12, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 32)
        Me.Button5.TabIndex = 841
        Me.Button5.Text = "راهنما"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'help_cm
        '
        Me.help_cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem, Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem})
        Me.help_cm.Name = "help_cm"
        Me.help_cm.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.help_cm.Size = New System.Drawing.Size(265, 70)
        '
        'روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem
        '
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Name = "روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem"
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem.Text = "روش تبدیل اطلاعات از نسخه 4"
        '
        'روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem
        '
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Name = "روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem"
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem.Text = "روش چک کردن حساب ها و رفع مغایرت آنها"
        '
        'db_importer_4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(507, 462)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "db_importer_4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مبدل اطلاعات نسخه 4 به نسخه 2012"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vam_zamenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.help_cm.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents oo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents InfoTableAdapter As zaltatra.cyvoroTableAdapters.infoTableAdapter
    Friend WithEvents SandoqTableAdapter As zaltatra.cyvoroTableAdapters.sandoqTableAdapter
    Friend WithEvents Vam_requestTableAdapter As zaltatra.cyvoroTableAdapters.vam_requestTableAdapter
    Friend WithEvents HazinehTableAdapter As zaltatra.cyvoroTableAdapters.hazinehTableAdapter
    Friend WithEvents IncomeTableAdapter As zaltatra.cyvoroTableAdapters.incomeTableAdapter
    Friend WithEvents Sanad_tableTableAdapter As zaltatra.cyvoroTableAdapters.sanad_tableTableAdapter
    Friend WithEvents AqsatTableAdapter As zaltatra.cyvoroTableAdapters.aqsatTableAdapter
    Friend WithEvents GivtakeTableAdapter As zaltatra.cyvoroTableAdapters.givtakeTableAdapter
    Friend WithEvents VamTableAdapter As zaltatra.cyvoroTableAdapters.vamTableAdapter
    Friend WithEvents Vam_zamenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vam_zamenTableAdapter As zaltatra.cyvoroTableAdapters.vam_zamenTableAdapter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents total_tb As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents percent_tb As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents help_cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents روشتبدیلاطلاعاتازنسخه4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents روشچککردنحسابهاورفعمغایرتآنهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
