<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cu_arch_list_select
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
        Dim NumLabel As System.Windows.Forms.Label
        Dim DarvaghLabel As System.Windows.Forms.Label
        Dim GirandehLabel As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim AddLabel As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim EtccLabel As System.Windows.Forms.Label
        Dim GENERALnameLabel5 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.Cyvoro2 = New zaltatra.cyvoro2
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.Archive_infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Archive_infoTableAdapter = New zaltatra.cyvoro2TableAdapters.archive_infoTableAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.girandeh_tb = New System.Windows.Forms.TextBox
        Me.NumLabel1 = New System.Windows.Forms.Label
        Me.DarvaghLabel1 = New System.Windows.Forms.Label
        Me.GirandehLabel1 = New System.Windows.Forms.Label
        Me.TelLabel1 = New System.Windows.Forms.Label
        Me.AddLabel1 = New System.Windows.Forms.Label
        Me.DescLabel1 = New System.Windows.Forms.Label
        Me.EtccLabel1 = New System.Windows.Forms.Label
        NumLabel = New System.Windows.Forms.Label
        DarvaghLabel = New System.Windows.Forms.Label
        GirandehLabel = New System.Windows.Forms.Label
        TelLabel = New System.Windows.Forms.Label
        AddLabel = New System.Windows.Forms.Label
        DescLabel = New System.Windows.Forms.Label
        EtccLabel = New System.Windows.Forms.Label
        GENERALnameLabel5 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Archive_infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(728, 38)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(22, 13)
        NumLabel.TabIndex = 664
        NumLabel.Text = "کد:"
        '
        'DarvaghLabel
        '
        DarvaghLabel.AutoSize = True
        DarvaghLabel.Location = New System.Drawing.Point(728, 61)
        DarvaghLabel.Name = "DarvaghLabel"
        DarvaghLabel.Size = New System.Drawing.Size(41, 13)
        DarvaghLabel.TabIndex = 666
        DarvaghLabel.Text = "در وجه:"
        '
        'GirandehLabel
        '
        GirandehLabel.AutoSize = True
        GirandehLabel.Location = New System.Drawing.Point(728, 84)
        GirandehLabel.Name = "GirandehLabel"
        GirandehLabel.Size = New System.Drawing.Size(39, 13)
        GirandehLabel.TabIndex = 668
        GirandehLabel.Text = "گیرنده:"
        '
        'TelLabel
        '
        TelLabel.AutoSize = True
        TelLabel.Location = New System.Drawing.Point(728, 107)
        TelLabel.Name = "TelLabel"
        TelLabel.Size = New System.Drawing.Size(32, 13)
        TelLabel.TabIndex = 670
        TelLabel.Text = "تلفن:"
        '
        'AddLabel
        '
        AddLabel.AutoSize = True
        AddLabel.Location = New System.Drawing.Point(728, 130)
        AddLabel.Name = "AddLabel"
        AddLabel.Size = New System.Drawing.Size(36, 13)
        AddLabel.TabIndex = 672
        AddLabel.Text = "آدرس:"
        '
        'DescLabel
        '
        DescLabel.AutoSize = True
        DescLabel.Location = New System.Drawing.Point(728, 153)
        DescLabel.Name = "DescLabel"
        DescLabel.Size = New System.Drawing.Size(51, 13)
        DescLabel.TabIndex = 674
        DescLabel.Text = "توضیحات:"
        '
        'EtccLabel
        '
        EtccLabel.AutoSize = True
        EtccLabel.Location = New System.Drawing.Point(728, 176)
        EtccLabel.Name = "EtccLabel"
        EtccLabel.Size = New System.Drawing.Size(27, 13)
        EtccLabel.TabIndex = 676
        EtccLabel.Text = "dell:"
        '
        'GENERALnameLabel5
        '
        GENERALnameLabel5.AutoSize = True
        GENERALnameLabel5.BackColor = System.Drawing.Color.Transparent
        GENERALnameLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        GENERALnameLabel5.Location = New System.Drawing.Point(582, 8)
        GENERALnameLabel5.Name = "Dar_vagheLabel"
        GENERALnameLabel5.Size = New System.Drawing.Size(42, 14)
        GENERALnameLabel5.TabIndex = 631
        GENERALnameLabel5.Text = "گیرنده:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label1.Location = New System.Drawing.Point(436, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(45, 14)
        Label1.TabIndex = 633
        Label1.Text = "در وجه:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label2.Location = New System.Drawing.Point(264, 8)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(68, 14)
        Label2.TabIndex = 635
        Label2.Text = "تلفن گیرنده:"
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(539, 333)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 32)
        Me.Button1.TabIndex = 657
        Me.Button1.Text = "تایید Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 333)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 32)
        Me.Button3.TabIndex = 659
        Me.Button3.Text = "تعریف مشتریان"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(458, 333)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 32)
        Me.Button2.TabIndex = 658
        Me.Button2.Text = " انصراف Esc"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(6, 38)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView4.Size = New System.Drawing.Size(637, 289)
        Me.DataGridView4.TabIndex = 663
        Me.DataGridView4.TabStop = False
        '
        'Archive_infoBindingSource
        '
        Me.Archive_infoBindingSource.DataMember = "archive_info"
        Me.Archive_infoBindingSource.DataSource = Me.Cyvoro2
        '
        'Archive_infoTableAdapter
        '
        Me.Archive_infoTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.girandeh_tb)
        Me.Panel1.Controls.Add(GENERALnameLabel5)
        Me.Panel1.Location = New System.Drawing.Point(6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(637, 34)
        Me.Panel1.TabIndex = 664
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(3, 9)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(98, 17)
        Me.CheckBox1.TabIndex = 636
        Me.CheckBox1.Text = "جستجوی دقیق"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBox2.Location = New System.Drawing.Point(169, 6)
        Me.TextBox2.MaxLength = 250
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(95, 21)
        Me.TextBox2.TabIndex = 634
        '
        'TextBox1
        '
        Me.TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBox1.Location = New System.Drawing.Point(341, 7)
        Me.TextBox1.MaxLength = 250
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(95, 21)
        Me.TextBox1.TabIndex = 632
        '
        'girandeh_tb
        '
        Me.girandeh_tb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.girandeh_tb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.girandeh_tb.Location = New System.Drawing.Point(486, 6)
        Me.girandeh_tb.MaxLength = 250
        Me.girandeh_tb.Name = "girandeh_tb"
        Me.girandeh_tb.Size = New System.Drawing.Size(95, 21)
        Me.girandeh_tb.TabIndex = 630
        '
        'NumLabel1
        '
        Me.NumLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Archive_infoBindingSource, "num", True))
        Me.NumLabel1.Location = New System.Drawing.Point(657, 38)
        Me.NumLabel1.Name = "NumLabel1"
        Me.NumLabel1.Size = New System.Drawing.Size(65, 23)
        Me.NumLabel1.TabIndex = 665
        Me.NumLabel1.Text = "Label1"
        '
        'DarvaghLabel1
        '
        Me.DarvaghLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Archive_infoBindingSource, "darvagh", True))
        Me.DarvaghLabel1.Location = New System.Drawing.Point(657, 61)
        Me.DarvaghLabel1.Name = "DarvaghLabel1"
        Me.DarvaghLabel1.Size = New System.Drawing.Size(65, 23)
        Me.DarvaghLabel1.TabIndex = 667
        Me.DarvaghLabel1.Text = "Label1"
        '
        'GirandehLabel1
        '
        Me.GirandehLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Archive_infoBindingSource, "girandeh", True))
        Me.GirandehLabel1.Location = New System.Drawing.Point(657, 84)
        Me.GirandehLabel1.Name = "GirandehLabel1"
        Me.GirandehLabel1.Size = New System.Drawing.Size(65, 23)
        Me.GirandehLabel1.TabIndex = 669
        Me.GirandehLabel1.Text = "Label1"
        '
        'TelLabel1
        '
        Me.TelLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Archive_infoBindingSource, "tel", True))
        Me.TelLabel1.Location = New System.Drawing.Point(657, 107)
        Me.TelLabel1.Name = "TelLabel1"
        Me.TelLabel1.Size = New System.Drawing.Size(65, 23)
        Me.TelLabel1.TabIndex = 671
        Me.TelLabel1.Text = "Label1"
        '
        'AddLabel1
        '
        Me.AddLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Archive_infoBindingSource, "add", True))
        Me.AddLabel1.Location = New System.Drawing.Point(657, 130)
        Me.AddLabel1.Name = "AddLabel1"
        Me.AddLabel1.Size = New System.Drawing.Size(65, 23)
        Me.AddLabel1.TabIndex = 673
        Me.AddLabel1.Text = "Label1"
        '
        'DescLabel1
        '
        Me.DescLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Archive_infoBindingSource, "desc", True))
        Me.DescLabel1.Location = New System.Drawing.Point(657, 153)
        Me.DescLabel1.Name = "DescLabel1"
        Me.DescLabel1.Size = New System.Drawing.Size(65, 23)
        Me.DescLabel1.TabIndex = 675
        Me.DescLabel1.Text = "Label1"
        '
        'EtccLabel1
        '
        Me.EtccLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Archive_infoBindingSource, "etcc", True))
        Me.EtccLabel1.Location = New System.Drawing.Point(657, 176)
        Me.EtccLabel1.Name = "EtccLabel1"
        Me.EtccLabel1.Size = New System.Drawing.Size(65, 23)
        Me.EtccLabel1.TabIndex = 677
        Me.EtccLabel1.Text = "Label1"
        '
        'cu_arch_list_select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(648, 372)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(Me.NumLabel1)
        Me.Controls.Add(DarvaghLabel)
        Me.Controls.Add(Me.DarvaghLabel1)
        Me.Controls.Add(GirandehLabel)
        Me.Controls.Add(Me.GirandehLabel1)
        Me.Controls.Add(TelLabel)
        Me.Controls.Add(Me.TelLabel1)
        Me.Controls.Add(AddLabel)
        Me.Controls.Add(Me.AddLabel1)
        Me.Controls.Add(DescLabel)
        Me.Controls.Add(Me.DescLabel1)
        Me.Controls.Add(EtccLabel)
        Me.Controls.Add(Me.EtccLabel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cu_arch_list_select"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لیست مشتریان"
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Archive_infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents Archive_infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Archive_infoTableAdapter As zaltatra.cyvoro2TableAdapters.archive_infoTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumLabel1 As System.Windows.Forms.Label
    Friend WithEvents DarvaghLabel1 As System.Windows.Forms.Label
    Friend WithEvents GirandehLabel1 As System.Windows.Forms.Label
    Friend WithEvents TelLabel1 As System.Windows.Forms.Label
    Friend WithEvents AddLabel1 As System.Windows.Forms.Label
    Friend WithEvents DescLabel1 As System.Windows.Forms.Label
    Friend WithEvents EtccLabel1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents girandeh_tb As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
