<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customer_group_list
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Cyvoro = New zaltatra.cyvoro
        Me.Group_countBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Group_countTableAdapter = New zaltatra.cyvoroTableAdapters.group_countTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NamegroupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountOfnumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Name_groupTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.sum_lbl = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group_countBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cyvoro
        '
        Me.Cyvoro.DataSetName = "cyvoro"
        Me.Cyvoro.Locale = New System.Globalization.CultureInfo("en-US")
        Me.Cyvoro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Group_countBindingSource
        '
        Me.Group_countBindingSource.DataMember = "group_count"
        Me.Group_countBindingSource.DataSource = Me.Cyvoro
        '
        'Group_countTableAdapter
        '
        Me.Group_countTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn, Me.NamegroupDataGridViewTextBoxColumn, Me.CountOfnumDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Group_countBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(4, 40)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(442, 300)
        Me.DataGridView1.TabIndex = 0
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "کد گروه"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumDataGridViewTextBoxColumn.Width = 70
        '
        'NamegroupDataGridViewTextBoxColumn
        '
        Me.NamegroupDataGridViewTextBoxColumn.DataPropertyName = "name_group"
        Me.NamegroupDataGridViewTextBoxColumn.HeaderText = "نام گروه"
        Me.NamegroupDataGridViewTextBoxColumn.Name = "NamegroupDataGridViewTextBoxColumn"
        Me.NamegroupDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamegroupDataGridViewTextBoxColumn.Width = 220
        '
        'CountOfnumDataGridViewTextBoxColumn
        '
        Me.CountOfnumDataGridViewTextBoxColumn.DataPropertyName = "CountOfnum"
        DataGridViewCellStyle2.Format = "n0"
        Me.CountOfnumDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CountOfnumDataGridViewTextBoxColumn.HeaderText = "تعداد اعضاء"
        Me.CountOfnumDataGridViewTextBoxColumn.Name = "CountOfnumDataGridViewTextBoxColumn"
        Me.CountOfnumDataGridViewTextBoxColumn.ReadOnly = True
        Me.CountOfnumDataGridViewTextBoxColumn.Width = 90
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(390, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "کد گروه:"
        '
        'NumTextBox
        '
        Me.NumTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_countBindingSource, "num", True))
        Me.NumTextBox.Location = New System.Drawing.Point(330, 10)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(55, 21)
        Me.NumTextBox.TabIndex = 11
        Me.NumTextBox.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(270, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "نام گروه:"
        '
        'Name_groupTextBox
        '
        Me.Name_groupTextBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Name_groupTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Group_countBindingSource, "name_group", True))
        Me.Name_groupTextBox.Location = New System.Drawing.Point(64, 10)
        Me.Name_groupTextBox.Name = "Name_groupTextBox"
        Me.Name_groupTextBox.ReadOnly = True
        Me.Name_groupTextBox.Size = New System.Drawing.Size(200, 21)
        Me.Name_groupTextBox.TabIndex = 13
        Me.Name_groupTextBox.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(350, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "تعداد کل اعضاء :"
        '
        'sum_lbl
        '
        Me.sum_lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sum_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sum_lbl.ForeColor = System.Drawing.Color.Maroon
        Me.sum_lbl.Location = New System.Drawing.Point(264, 348)
        Me.sum_lbl.Name = "sum_lbl"
        Me.sum_lbl.Size = New System.Drawing.Size(80, 21)
        Me.sum_lbl.TabIndex = 15
        Me.sum_lbl.Text = "0"
        Me.sum_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.ForeColor = System.Drawing.Color.Maroon
        Me.Button1.Location = New System.Drawing.Point(4, 378)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 35)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "افتتاح حساب اعضاء گروه انتخابی F2"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.ForeColor = System.Drawing.Color.Maroon
        Me.Button2.Location = New System.Drawing.Point(296, 378)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 35)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "بروز رسانی لیست F12"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'customer_group_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(450, 417)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.sum_lbl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Name_groupTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "customer_group_list"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "افتتاح حساب مشتری ها - انتخاب گروه"
        CType(Me.Cyvoro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group_countBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cyvoro As zaltatra.cyvoro
    Friend WithEvents Group_countBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Group_countTableAdapter As zaltatra.cyvoroTableAdapters.group_countTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamegroupDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountOfnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Name_groupTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sum_lbl As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
