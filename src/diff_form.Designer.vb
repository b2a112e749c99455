<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diff_form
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
        Me.components = New System.ComponentModel.Container()
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.from_date = New System.Windows.Forms.MaskedTextBox()
        Me.to_date = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tashkhis_tb = New System.Windows.Forms.Label()
        Me.diff_sum = New C1.Win.C1Input.C1TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New System.Data.DataSet()
        Me.diff_dt = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        DateLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diff_dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(715, 15)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(44, 14)
        DateLabel.TabIndex = 698
        DateLabel.Text = "از تاریخ:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(579, 15)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(44, 14)
        Label1.TabIndex = 701
        Label1.Text = "تا تاریخ:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(339, 12)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(79, 14)
        Label2.TabIndex = 702
        Label2.Text = "جمع مغایرت ها:"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(5, 49)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.Size = New System.Drawing.Size(761, 447)
        Me.DataGridView2.TabIndex = 691
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = My.Resources.Resources.printer11
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(258, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 30)
        Me.Button1.TabIndex = 695
        Me.Button1.Text = " شروع محاسبه F9"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = My.Resources.Resources.report
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(6, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 30)
        Me.Button3.TabIndex = 696
        Me.Button3.Text = "چاپ گزارش F8"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'from_date
        '
        Me.from_date.BackColor = System.Drawing.Color.White
        Me.from_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.from_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.from_date.Location = New System.Drawing.Point(626, 11)
        Me.from_date.Mask = "0000/99/99"
        Me.from_date.Name = "from_date"
        Me.from_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.from_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.from_date.Size = New System.Drawing.Size(88, 22)
        Me.from_date.TabIndex = 697
        Me.from_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.from_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'to_date
        '
        Me.to_date.BackColor = System.Drawing.Color.White
        Me.to_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.to_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.to_date.Location = New System.Drawing.Point(490, 11)
        Me.to_date.Mask = "0000/99/99"
        Me.to_date.Name = "to_date"
        Me.to_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.to_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.to_date.Size = New System.Drawing.Size(88, 22)
        Me.to_date.TabIndex = 700
        Me.to_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.to_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(391, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox1.TabIndex = 702
        Me.CheckBox1.Text = "از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.to_date)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.from_date)
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 45)
        Me.Panel1.TabIndex = 703
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.tashkhis_tb)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.diff_sum)
        Me.Panel2.Location = New System.Drawing.Point(5, 495)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(761, 40)
        Me.Panel2.TabIndex = 704
        '
        'tashkhis_tb
        '
        Me.tashkhis_tb.BackColor = System.Drawing.Color.Lavender
        Me.tashkhis_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tashkhis_tb.Location = New System.Drawing.Point(6, 8)
        Me.tashkhis_tb.Name = "tashkhis_tb"
        Me.tashkhis_tb.Size = New System.Drawing.Size(192, 21)
        Me.tashkhis_tb.TabIndex = 705
        Me.tashkhis_tb.Text = "تشخیص:"
        '
        'diff_sum
        '
        Me.diff_sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.diff_sum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.diff_sum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.diff_sum.Location = New System.Drawing.Point(203, 8)
        Me.diff_sum.Margin = New System.Windows.Forms.Padding(4)
        Me.diff_sum.Name = "diff_sum"
        Me.diff_sum.ReadOnly = True
        Me.diff_sum.Size = New System.Drawing.Size(132, 21)
        Me.diff_sum.TabIndex = 3
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.diff_dt
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "diff_ds"
        Me.DataSet1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.diff_dt})
        '
        'diff_dt
        '
        Me.diff_dt.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7})
        Me.diff_dt.TableName = "diff_dt"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "ردیف"
        Me.DataColumn1.ColumnName = "radif"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "شرح حساب"
        Me.DataColumn2.ColumnName = "share_hesab"
        Me.DataColumn2.DataType = GetType(String)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "جمع کل اسناد"
        Me.DataColumn3.ColumnName = "kol_mablaq"
        Me.DataColumn3.DataType = GetType(Double)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "جمع اسناد صندوق ها و بانک های تعریف شده"
        Me.DataColumn4.ColumnName = "tarif_mablaq"
        Me.DataColumn4.DataType = GetType(Double)
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "مغایرت"
        Me.DataColumn5.ColumnName = "diff"
        Me.DataColumn5.DataType = GetType(Double)
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "تشخیص"
        Me.DataColumn6.ColumnName = "tashkhis"
        Me.DataColumn6.DataType = GetType(String)
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "table_name"
        Me.DataColumn7.ColumnName = "table_name"
        Me.DataColumn7.DataType = GetType(String)
        '
        'diff_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(772, 540)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diff_form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مغایرت گیری حساب ها"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diff_dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents from_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents to_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents diff_sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents tashkhis_tb As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents diff_dt As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
End Class
