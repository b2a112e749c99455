<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class herbal_form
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
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.HerbalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro_verbal = New zaltatra.cyvoro_verbal()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.elmi_nameLabel5 = New System.Windows.Forms.Label()
        Me.english_nameLabel4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.HerbalTableAdapter = New zaltatra.cyvoro_verbalTableAdapters.herbalTableAdapter()
        Me.kolliatLabel4 = New System.Windows.Forms.Label()
        Me.tarz_useLabel5 = New System.Windows.Forms.Label()
        Me.chimi_tarkibLabel6 = New System.Windows.Forms.Label()
        Me.khavas_daruLabel7 = New System.Windows.Forms.Label()
        Me.mozerratLabel8 = New System.Windows.Forms.Label()
        CType(Me.HerbalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro_verbal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox1.DataSource = Me.HerbalBindingSource
        Me.ListBox1.DisplayMember = "name_farsi"
        Me.ListBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(728, 42)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(202, 516)
        Me.ListBox1.TabIndex = 6
        Me.ListBox1.ValueMember = "num"
        '
        'HerbalBindingSource
        '
        Me.HerbalBindingSource.DataMember = "herbal"
        Me.HerbalBindingSource.DataSource = Me.Cyvoro_verbal
        '
        'Cyvoro_verbal
        '
        Me.Cyvoro_verbal.DataSetName = "cyvoro_verbal"
        Me.Cyvoro_verbal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(737, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(143, 23)
        Me.TextBox1.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(886, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "نام:"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.elmi_nameLabel5)
        Me.Panel1.Controls.Add(Me.english_nameLabel4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(925, 36)
        Me.Panel1.TabIndex = 19
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(721, -4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 100)
        Me.Panel3.TabIndex = 23
        '
        'elmi_nameLabel5
        '
        Me.elmi_nameLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.elmi_nameLabel5.BackColor = System.Drawing.Color.Transparent
        Me.elmi_nameLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HerbalBindingSource, "elmi_name", True))
        Me.elmi_nameLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.elmi_nameLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.elmi_nameLabel5.Location = New System.Drawing.Point(105, 7)
        Me.elmi_nameLabel5.Name = "elmi_nameLabel5"
        Me.elmi_nameLabel5.Size = New System.Drawing.Size(164, 20)
        Me.elmi_nameLabel5.TabIndex = 22
        Me.elmi_nameLabel5.Text = "Apple"
        '
        'english_nameLabel4
        '
        Me.english_nameLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.english_nameLabel4.BackColor = System.Drawing.Color.Transparent
        Me.english_nameLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HerbalBindingSource, "name_english", True))
        Me.english_nameLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.english_nameLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.english_nameLabel4.Location = New System.Drawing.Point(412, 7)
        Me.english_nameLabel4.Name = "english_nameLabel4"
        Me.english_nameLabel4.Size = New System.Drawing.Size(164, 20)
        Me.english_nameLabel4.TabIndex = 21
        Me.english_nameLabel4.Text = "Apple"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(275, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "نام علمی:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(582, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 16)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "نام انگلیسی:"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.WebBrowser1)
        Me.Panel2.Location = New System.Drawing.Point(4, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(723, 527)
        Me.Panel2.TabIndex = 20
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 5)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(714, 508)
        Me.WebBrowser1.TabIndex = 21
        '
        'HerbalTableAdapter
        '
        Me.HerbalTableAdapter.ClearBeforeFill = True
        '
        'kolliatLabel4
        '
        Me.kolliatLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kolliatLabel4.AutoSize = True
        Me.kolliatLabel4.BackColor = System.Drawing.Color.Transparent
        Me.kolliatLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HerbalBindingSource, "kolliat", True))
        Me.kolliatLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.kolliatLabel4.Location = New System.Drawing.Point(934, 60)
        Me.kolliatLabel4.Name = "kolliatLabel4"
        Me.kolliatLabel4.Size = New System.Drawing.Size(41, 16)
        Me.kolliatLabel4.TabIndex = 21
        Me.kolliatLabel4.Text = "kolliat"
        '
        'tarz_useLabel5
        '
        Me.tarz_useLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tarz_useLabel5.AutoSize = True
        Me.tarz_useLabel5.BackColor = System.Drawing.Color.Transparent
        Me.tarz_useLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HerbalBindingSource, "tarz_use", True))
        Me.tarz_useLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tarz_useLabel5.Location = New System.Drawing.Point(934, 159)
        Me.tarz_useLabel5.Name = "tarz_useLabel5"
        Me.tarz_useLabel5.Size = New System.Drawing.Size(57, 16)
        Me.tarz_useLabel5.TabIndex = 22
        Me.tarz_useLabel5.Text = "tarz_use"
        '
        'chimi_tarkibLabel6
        '
        Me.chimi_tarkibLabel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chimi_tarkibLabel6.AutoSize = True
        Me.chimi_tarkibLabel6.BackColor = System.Drawing.Color.Transparent
        Me.chimi_tarkibLabel6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HerbalBindingSource, "chimi_tarkib", True))
        Me.chimi_tarkibLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chimi_tarkibLabel6.Location = New System.Drawing.Point(934, 98)
        Me.chimi_tarkibLabel6.Name = "chimi_tarkibLabel6"
        Me.chimi_tarkibLabel6.Size = New System.Drawing.Size(77, 16)
        Me.chimi_tarkibLabel6.TabIndex = 23
        Me.chimi_tarkibLabel6.Text = "chimi_tarkib"
        '
        'khavas_daruLabel7
        '
        Me.khavas_daruLabel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.khavas_daruLabel7.AutoSize = True
        Me.khavas_daruLabel7.BackColor = System.Drawing.Color.Transparent
        Me.khavas_daruLabel7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HerbalBindingSource, "khavas_daru", True))
        Me.khavas_daruLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.khavas_daruLabel7.Location = New System.Drawing.Point(934, 130)
        Me.khavas_daruLabel7.Name = "khavas_daruLabel7"
        Me.khavas_daruLabel7.Size = New System.Drawing.Size(80, 16)
        Me.khavas_daruLabel7.TabIndex = 24
        Me.khavas_daruLabel7.Text = "khavas_daru"
        '
        'mozerratLabel8
        '
        Me.mozerratLabel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mozerratLabel8.AutoSize = True
        Me.mozerratLabel8.BackColor = System.Drawing.Color.Transparent
        Me.mozerratLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HerbalBindingSource, "mozerrat", True))
        Me.mozerratLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mozerratLabel8.Location = New System.Drawing.Point(934, 187)
        Me.mozerratLabel8.Name = "mozerratLabel8"
        Me.mozerratLabel8.Size = New System.Drawing.Size(60, 16)
        Me.mozerratLabel8.TabIndex = 25
        Me.mozerratLabel8.Text = "mozerrat"
        '
        'herbal_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(935, 573)
        Me.Controls.Add(Me.mozerratLabel8)
        Me.Controls.Add(Me.khavas_daruLabel7)
        Me.Controls.Add(Me.chimi_tarkibLabel6)
        Me.Controls.Add(Me.tarz_useLabel5)
        Me.Controls.Add(Me.kolliatLabel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "herbal_form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گیاهان دارویی و خواص آنها"
        CType(Me.HerbalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro_verbal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cyvoro_verbal As zaltatra.cyvoro_verbal
    Friend WithEvents HerbalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HerbalTableAdapter As zaltatra.cyvoro_verbalTableAdapters.herbalTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents elmi_nameLabel5 As System.Windows.Forms.Label
    Friend WithEvents english_nameLabel4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents kolliatLabel4 As System.Windows.Forms.Label
    Friend WithEvents tarz_useLabel5 As System.Windows.Forms.Label
    Friend WithEvents chimi_tarkibLabel6 As System.Windows.Forms.Label
    Friend WithEvents khavas_daruLabel7 As System.Windows.Forms.Label
    Friend WithEvents mozerratLabel8 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
