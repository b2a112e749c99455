<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class preview_form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(preview_form))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.SimpleButton1 = New System.Windows.Forms.Button
        Me.chq_countLabel2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.desc_label = New System.Windows.Forms.CheckBox
        Me.poshtnevisi = New System.Windows.Forms.CheckBox
        Me.perferaj = New System.Windows.Forms.CheckBox
        Me.havleh = New System.Windows.Forms.CheckBox
        Me.mablaq_toman = New System.Windows.Forms.CheckBox
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Me.PrintBarManager1 = New DevExpress.XtraPrinting.Preview.PrintBarManager
        Me.PreviewBar2 = New DevExpress.XtraPrinting.Preview.PreviewBar
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.PrintPreviewStaticItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.ZoomBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomBarEditItem
        Me.PrintPreviewRepositoryItemComboBox1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRepositoryItemComboBox
        Me.PrintPreviewBarItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem21 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem22 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewSubItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewSubItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewSubItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem
        Me.PrintPreviewSubItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewBarCheckItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.desc_label_pb = New System.Windows.Forms.PictureBox
        Me.account_num_lbl_pb = New System.Windows.Forms.PictureBox
        Me.user_pic_pb = New System.Windows.Forms.PictureBox
        Me.user_pic = New System.Windows.Forms.CheckBox
        Me.account_num_lbl = New System.Windows.Forms.CheckBox
        Me.mablaq_adad = New System.Windows.Forms.CheckBox
        Me.darvagh = New System.Windows.Forms.CheckBox
        Me.mablaq_horoof = New System.Windows.Forms.CheckBox
        Me.date_horoof = New System.Windows.Forms.CheckBox
        Me.date_adad = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SimpleButton4 = New System.Windows.Forms.Button
        Me.PrintControl1 = New DevExpress.XtraPrinting.Control.PrintControl
        Me.Panel1.SuspendLayout()
        CType(Me.PrintBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintPreviewRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.desc_label_pb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.account_num_lbl_pb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.user_pic_pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.SimpleButton1)
        Me.Panel1.Controls.Add(Me.chq_countLabel2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1060, 58)
        Me.Panel1.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.Image = My.Resources.Resources.d2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(76, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(145, 50)
        Me.Button3.TabIndex = 664
        Me.Button3.Text = "تنظیمات چاپگر F2"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'SimpleButton1
        '
        Me.SimpleButton1.BackColor = System.Drawing.SystemColors.Control
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SimpleButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(5, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(65, 49)
        Me.SimpleButton1.TabIndex = 663
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "F1 راهنما"
        Me.SimpleButton1.UseVisualStyleBackColor = False
        '
        'chq_countLabel2
        '
        Me.chq_countLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chq_countLabel2.Font = New System.Drawing.Font("B Titr", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chq_countLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.chq_countLabel2.Location = New System.Drawing.Point(511, 11)
        Me.chq_countLabel2.Name = "chq_countLabel2"
        Me.chq_countLabel2.Size = New System.Drawing.Size(72, 34)
        Me.chq_countLabel2.TabIndex = 662
        Me.chq_countLabel2.Text = "0"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(589, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 14)
        Me.Label1.TabIndex = 661
        Me.Label1.Text = "تعداد چک قابل چاپ:"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button4.Image = My.Resources.Resources.c1
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(226, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(145, 50)
        Me.Button4.TabIndex = 660
        Me.Button4.Text = "تنظیمات چک F3"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.Image = My.Resources.Resources.d1
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button2.Location = New System.Drawing.Point(925, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 50)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "چاپ سریع F7"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Image = My.Resources.Resources.PrintHS
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(804, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 50)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "چاپ معمولی F9"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 336)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(205, 21)
        Me.TextBox1.TabIndex = 641
        Me.TextBox1.Text = "فاقد هر گونه خط خوردگی می باشد"
        '
        'desc_label
        '
        Me.desc_label.AutoSize = True
        Me.desc_label.BackColor = System.Drawing.Color.Transparent
        Me.desc_label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.desc_label.Location = New System.Drawing.Point(113, 240)
        Me.desc_label.Name = "desc_label"
        Me.desc_label.Size = New System.Drawing.Size(98, 17)
        Me.desc_label.TabIndex = 15
        Me.desc_label.Tag = "3"
        Me.desc_label.Text = "توضیحات / بابت "
        Me.desc_label.UseVisualStyleBackColor = False
        '
        'poshtnevisi
        '
        Me.poshtnevisi.AutoSize = True
        Me.poshtnevisi.BackColor = System.Drawing.Color.Transparent
        Me.poshtnevisi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.poshtnevisi.Location = New System.Drawing.Point(70, 313)
        Me.poshtnevisi.Name = "poshtnevisi"
        Me.poshtnevisi.Size = New System.Drawing.Size(141, 17)
        Me.poshtnevisi.TabIndex = 14
        Me.poshtnevisi.Tag = "9999"
        Me.poshtnevisi.Text = "جمله ""فاقد خط خوردگی """
        Me.poshtnevisi.UseVisualStyleBackColor = False
        '
        'perferaj
        '
        Me.perferaj.AutoSize = True
        Me.perferaj.BackColor = System.Drawing.Color.Transparent
        Me.perferaj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.perferaj.Location = New System.Drawing.Point(160, 102)
        Me.perferaj.Name = "perferaj"
        Me.perferaj.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.perferaj.Size = New System.Drawing.Size(51, 17)
        Me.perferaj.TabIndex = 11
        Me.perferaj.Tag = "9999"
        Me.perferaj.Text = "پرفراژ"
        Me.perferaj.UseVisualStyleBackColor = False
        '
        'havleh
        '
        Me.havleh.AutoSize = True
        Me.havleh.BackColor = System.Drawing.Color.Transparent
        Me.havleh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.havleh.Location = New System.Drawing.Point(104, 171)
        Me.havleh.Name = "havleh"
        Me.havleh.Size = New System.Drawing.Size(107, 17)
        Me.havleh.TabIndex = 12
        Me.havleh.Tag = "9999"
        Me.havleh.Text = "کلمه ""بحواله کرد """
        Me.havleh.UseVisualStyleBackColor = False
        '
        'mablaq_toman
        '
        Me.mablaq_toman.AutoSize = True
        Me.mablaq_toman.BackColor = System.Drawing.Color.Transparent
        Me.mablaq_toman.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mablaq_toman.Location = New System.Drawing.Point(105, 217)
        Me.mablaq_toman.Name = "mablaq_toman"
        Me.mablaq_toman.Size = New System.Drawing.Size(106, 17)
        Me.mablaq_toman.TabIndex = 13
        Me.mablaq_toman.Tag = "9999"
        Me.mablaq_toman.Text = "مبلغ چک به تومان"
        Me.mablaq_toman.UseVisualStyleBackColor = False
        '
        'RibbonPageCategory1
        '
        Me.RibbonPageCategory1.Name = "RibbonPageCategory1"
        Me.RibbonPageCategory1.Text = "RibbonPageCategory1"
        '
        'PrintBarManager1
        '
        Me.PrintBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.PreviewBar2})
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.PrintBarManager1.Form = Me
        Me.PrintBarManager1.ImageStream = CType(resources.GetObject("PrintBarManager1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.PrintPreviewStaticItem1, Me.PrintPreviewStaticItem2, Me.PrintPreviewStaticItem3, Me.PrintPreviewBarItem1, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.ZoomBarEditItem1, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem18, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem21, Me.PrintPreviewBarItem22, Me.PrintPreviewSubItem1, Me.PrintPreviewSubItem2, Me.PrintPreviewSubItem3, Me.PrintPreviewSubItem4, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.BarToolbarsListItem1, Me.PrintPreviewBarCheckItem1, Me.PrintPreviewBarCheckItem2, Me.PrintPreviewBarCheckItem3, Me.PrintPreviewBarCheckItem4, Me.PrintPreviewBarCheckItem5, Me.PrintPreviewBarCheckItem6, Me.PrintPreviewBarCheckItem7, Me.PrintPreviewBarCheckItem8, Me.PrintPreviewBarCheckItem9, Me.PrintPreviewBarCheckItem10, Me.PrintPreviewBarCheckItem11, Me.PrintPreviewBarCheckItem12, Me.PrintPreviewBarCheckItem13, Me.PrintPreviewBarCheckItem14, Me.PrintPreviewBarCheckItem15})
        Me.PrintBarManager1.MaxItemId = 48
        Me.PrintBarManager1.PreviewBar = Nothing
        Me.PrintBarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.PrintPreviewRepositoryItemComboBox1})
        Me.PrintBarManager1.StatusBar = Me.PreviewBar2
        '
        'PreviewBar2
        '
        Me.PreviewBar2.BarName = "Status Bar"
        Me.PreviewBar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.PreviewBar2.DockCol = 0
        Me.PreviewBar2.DockRow = 0
        Me.PreviewBar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.PreviewBar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewStaticItem3)})
        Me.PreviewBar2.OptionsBar.AllowQuickCustomization = False
        Me.PreviewBar2.OptionsBar.DrawDragBorder = False
        Me.PreviewBar2.OptionsBar.UseWholeRow = True
        Me.PreviewBar2.Text = "Status Bar"
        '
        'PrintPreviewStaticItem1
        '
        Me.PrintPreviewStaticItem1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Content
        Me.PrintPreviewStaticItem1.Caption = "Current Page No: none"
        Me.PrintPreviewStaticItem1.Id = 0
        Me.PrintPreviewStaticItem1.LeftIndent = 1
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        Me.PrintPreviewStaticItem1.RightIndent = 1
        Me.PrintPreviewStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem1.Type = "CurrentPageNo"
        Me.PrintPreviewStaticItem1.Width = 200
        '
        'PrintPreviewStaticItem2
        '
        Me.PrintPreviewStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Content
        Me.PrintPreviewStaticItem2.Caption = "Total Page No: 0"
        Me.PrintPreviewStaticItem2.Id = 1
        Me.PrintPreviewStaticItem2.LeftIndent = 1
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        Me.PrintPreviewStaticItem2.RightIndent = 1
        Me.PrintPreviewStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem2.Type = "TotalPageNo"
        Me.PrintPreviewStaticItem2.Width = 200
        '
        'PrintPreviewStaticItem3
        '
        Me.PrintPreviewStaticItem3.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Content
        Me.PrintPreviewStaticItem3.Caption = "Zoom Factor: 100%"
        Me.PrintPreviewStaticItem3.Id = 2
        Me.PrintPreviewStaticItem3.LeftIndent = 1
        Me.PrintPreviewStaticItem3.Name = "PrintPreviewStaticItem3"
        Me.PrintPreviewStaticItem3.RightIndent = 1
        Me.PrintPreviewStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem3.Type = "ZoomFactor"
        Me.PrintPreviewStaticItem3.Width = 200
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1060, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 530)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1060, 28)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 530)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1060, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 530)
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem1.Caption = "Document Map"
        Me.PrintPreviewBarItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem1.Enabled = False
        Me.PrintPreviewBarItem1.Hint = "Document Map"
        Me.PrintPreviewBarItem1.Id = 3
        Me.PrintPreviewBarItem1.ImageIndex = 19
        Me.PrintPreviewBarItem1.Name = "PrintPreviewBarItem1"
        Me.PrintPreviewBarItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.Caption = "Search"
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem2.Enabled = False
        Me.PrintPreviewBarItem2.Hint = "Search"
        Me.PrintPreviewBarItem2.Id = 4
        Me.PrintPreviewBarItem2.ImageIndex = 20
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem3.Caption = "Customize"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Hint = "Customize"
        Me.PrintPreviewBarItem3.Id = 5
        Me.PrintPreviewBarItem3.ImageIndex = 14
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        '
        'PrintPreviewBarItem4
        '
        Me.PrintPreviewBarItem4.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem4.Caption = "&Print..."
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem4.Enabled = False
        Me.PrintPreviewBarItem4.Hint = "Print"
        Me.PrintPreviewBarItem4.Id = 6
        Me.PrintPreviewBarItem4.ImageIndex = 0
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.Caption = "P&rint"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem5.Enabled = False
        Me.PrintPreviewBarItem5.Hint = "Quick Print"
        Me.PrintPreviewBarItem5.Id = 7
        Me.PrintPreviewBarItem5.ImageIndex = 1
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem6.Caption = "Page Set&up..."
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Hint = "Page Setup"
        Me.PrintPreviewBarItem6.Id = 8
        Me.PrintPreviewBarItem6.ImageIndex = 2
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        '
        'PrintPreviewBarItem7
        '
        Me.PrintPreviewBarItem7.Caption = "Header And Footer"
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem7.Enabled = False
        Me.PrintPreviewBarItem7.Hint = "Header And Footer"
        Me.PrintPreviewBarItem7.Id = 9
        Me.PrintPreviewBarItem7.ImageIndex = 15
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.ActAsDropDown = True
        Me.PrintPreviewBarItem8.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem8.Caption = "Scale"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Hint = "Scale"
        Me.PrintPreviewBarItem8.Id = 10
        Me.PrintPreviewBarItem8.ImageIndex = 22
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem9.Caption = "Hand Tool"
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem9.Enabled = False
        Me.PrintPreviewBarItem9.Hint = "Hand Tool"
        Me.PrintPreviewBarItem9.Id = 11
        Me.PrintPreviewBarItem9.ImageIndex = 16
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem10.Caption = "Magnifier"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Hint = "Magnifier"
        Me.PrintPreviewBarItem10.Id = 12
        Me.PrintPreviewBarItem10.ImageIndex = 3
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.Caption = "Zoom Out"
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem11.Enabled = False
        Me.PrintPreviewBarItem11.Hint = "Zoom Out"
        Me.PrintPreviewBarItem11.Id = 13
        Me.PrintPreviewBarItem11.ImageIndex = 5
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        '
        'ZoomBarEditItem1
        '
        Me.ZoomBarEditItem1.Caption = "Zoom"
        Me.ZoomBarEditItem1.Edit = Me.PrintPreviewRepositoryItemComboBox1
        Me.ZoomBarEditItem1.Enabled = False
        Me.ZoomBarEditItem1.Hint = "Zoom"
        Me.ZoomBarEditItem1.Id = 14
        Me.ZoomBarEditItem1.Name = "ZoomBarEditItem1"
        Me.ZoomBarEditItem1.Width = 70
        '
        'PrintPreviewRepositoryItemComboBox1
        '
        Me.PrintPreviewRepositoryItemComboBox1.AutoComplete = False
        Me.PrintPreviewRepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PrintPreviewRepositoryItemComboBox1.DropDownRows = 11
        Me.PrintPreviewRepositoryItemComboBox1.Name = "PrintPreviewRepositoryItemComboBox1"
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.Caption = "Zoom In"
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem12.Enabled = False
        Me.PrintPreviewBarItem12.Hint = "Zoom In"
        Me.PrintPreviewBarItem12.Id = 15
        Me.PrintPreviewBarItem12.ImageIndex = 4
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.Caption = "First Page"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem13.Enabled = False
        Me.PrintPreviewBarItem13.Hint = "First Page"
        Me.PrintPreviewBarItem13.Id = 16
        Me.PrintPreviewBarItem13.ImageIndex = 7
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.Caption = "Previous Page"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.Hint = "Previous Page"
        Me.PrintPreviewBarItem14.Id = 17
        Me.PrintPreviewBarItem14.ImageIndex = 8
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.Caption = "Next Page"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Hint = "Next Page"
        Me.PrintPreviewBarItem15.Id = 18
        Me.PrintPreviewBarItem15.ImageIndex = 9
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "Last Page"
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem16.Enabled = False
        Me.PrintPreviewBarItem16.Hint = "Last Page"
        Me.PrintPreviewBarItem16.Id = 19
        Me.PrintPreviewBarItem16.ImageIndex = 10
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem17.Caption = "Multiple Pages"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Hint = "Multiple Pages"
        Me.PrintPreviewBarItem17.Id = 20
        Me.PrintPreviewBarItem17.ImageIndex = 11
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        '
        'PrintPreviewBarItem18
        '
        Me.PrintPreviewBarItem18.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem18.Caption = "&Color..."
        Me.PrintPreviewBarItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem18.Enabled = False
        Me.PrintPreviewBarItem18.Hint = "Background"
        Me.PrintPreviewBarItem18.Id = 21
        Me.PrintPreviewBarItem18.ImageIndex = 12
        Me.PrintPreviewBarItem18.Name = "PrintPreviewBarItem18"
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "&Watermark..."
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem19.Enabled = False
        Me.PrintPreviewBarItem19.Hint = "Watermark"
        Me.PrintPreviewBarItem19.Id = 22
        Me.PrintPreviewBarItem19.ImageIndex = 21
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem20.Caption = "Export Document..."
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem20.Enabled = False
        Me.PrintPreviewBarItem20.Hint = "Export Document..."
        Me.PrintPreviewBarItem20.Id = 23
        Me.PrintPreviewBarItem20.ImageIndex = 18
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        '
        'PrintPreviewBarItem21
        '
        Me.PrintPreviewBarItem21.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem21.Caption = "Send via E-Mail..."
        Me.PrintPreviewBarItem21.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem21.Enabled = False
        Me.PrintPreviewBarItem21.Hint = "Send via E-Mail..."
        Me.PrintPreviewBarItem21.Id = 24
        Me.PrintPreviewBarItem21.ImageIndex = 17
        Me.PrintPreviewBarItem21.Name = "PrintPreviewBarItem21"
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.Caption = "E&xit"
        Me.PrintPreviewBarItem22.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem22.Enabled = False
        Me.PrintPreviewBarItem22.Hint = "Close Preview"
        Me.PrintPreviewBarItem22.Id = 25
        Me.PrintPreviewBarItem22.ImageIndex = 13
        Me.PrintPreviewBarItem22.Name = "PrintPreviewBarItem22"
        '
        'PrintPreviewSubItem1
        '
        Me.PrintPreviewSubItem1.Caption = "&File"
        Me.PrintPreviewSubItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.File
        Me.PrintPreviewSubItem1.Id = 26
        Me.PrintPreviewSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem20, True), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem21), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem22, True)})
        Me.PrintPreviewSubItem1.Name = "PrintPreviewSubItem1"
        '
        'PrintPreviewSubItem2
        '
        Me.PrintPreviewSubItem2.Caption = "&View"
        Me.PrintPreviewSubItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.View
        Me.PrintPreviewSubItem2.Id = 27
        Me.PrintPreviewSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewSubItem4, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarToolbarsListItem1, True)})
        Me.PrintPreviewSubItem2.Name = "PrintPreviewSubItem2"
        '
        'PrintPreviewSubItem4
        '
        Me.PrintPreviewSubItem4.Caption = "&Page Layout"
        Me.PrintPreviewSubItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageLayout
        Me.PrintPreviewSubItem4.Id = 29
        Me.PrintPreviewSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem23), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem24)})
        Me.PrintPreviewSubItem4.Name = "PrintPreviewSubItem4"
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem23.Caption = "&Facing"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FacingPages
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.GroupIndex = 100
        Me.PrintPreviewBarItem23.Id = 30
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem24.Caption = "&Continuous"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ContinuousPages
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.GroupIndex = 100
        Me.PrintPreviewBarItem24.Id = 31
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        '
        'BarToolbarsListItem1
        '
        Me.BarToolbarsListItem1.Caption = "Bars"
        Me.BarToolbarsListItem1.Id = 32
        Me.BarToolbarsListItem1.Name = "BarToolbarsListItem1"
        '
        'PrintPreviewSubItem3
        '
        Me.PrintPreviewSubItem3.Caption = "&Background"
        Me.PrintPreviewSubItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Background
        Me.PrintPreviewSubItem3.Id = 28
        Me.PrintPreviewSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem18), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintPreviewBarItem19)})
        Me.PrintPreviewSubItem3.Name = "PrintPreviewSubItem3"
        '
        'PrintPreviewBarCheckItem1
        '
        Me.PrintPreviewBarCheckItem1.Caption = "PDF File"
        Me.PrintPreviewBarCheckItem1.Checked = True
        Me.PrintPreviewBarCheckItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarCheckItem1.Enabled = False
        Me.PrintPreviewBarCheckItem1.GroupIndex = 2
        Me.PrintPreviewBarCheckItem1.Hint = "PDF File"
        Me.PrintPreviewBarCheckItem1.Id = 33
        Me.PrintPreviewBarCheckItem1.Name = "PrintPreviewBarCheckItem1"
        '
        'PrintPreviewBarCheckItem2
        '
        Me.PrintPreviewBarCheckItem2.Caption = "HTML File"
        Me.PrintPreviewBarCheckItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarCheckItem2.Enabled = False
        Me.PrintPreviewBarCheckItem2.GroupIndex = 2
        Me.PrintPreviewBarCheckItem2.Hint = "HTML File"
        Me.PrintPreviewBarCheckItem2.Id = 34
        Me.PrintPreviewBarCheckItem2.Name = "PrintPreviewBarCheckItem2"
        '
        'PrintPreviewBarCheckItem3
        '
        Me.PrintPreviewBarCheckItem3.Caption = "Text File"
        Me.PrintPreviewBarCheckItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarCheckItem3.Enabled = False
        Me.PrintPreviewBarCheckItem3.GroupIndex = 2
        Me.PrintPreviewBarCheckItem3.Hint = "Text File"
        Me.PrintPreviewBarCheckItem3.Id = 35
        Me.PrintPreviewBarCheckItem3.Name = "PrintPreviewBarCheckItem3"
        '
        'PrintPreviewBarCheckItem4
        '
        Me.PrintPreviewBarCheckItem4.Caption = "CSV File"
        Me.PrintPreviewBarCheckItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarCheckItem4.Enabled = False
        Me.PrintPreviewBarCheckItem4.GroupIndex = 2
        Me.PrintPreviewBarCheckItem4.Hint = "CSV File"
        Me.PrintPreviewBarCheckItem4.Id = 36
        Me.PrintPreviewBarCheckItem4.Name = "PrintPreviewBarCheckItem4"
        '
        'PrintPreviewBarCheckItem5
        '
        Me.PrintPreviewBarCheckItem5.Caption = "MHT File"
        Me.PrintPreviewBarCheckItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarCheckItem5.Enabled = False
        Me.PrintPreviewBarCheckItem5.GroupIndex = 2
        Me.PrintPreviewBarCheckItem5.Hint = "MHT File"
        Me.PrintPreviewBarCheckItem5.Id = 37
        Me.PrintPreviewBarCheckItem5.Name = "PrintPreviewBarCheckItem5"
        '
        'PrintPreviewBarCheckItem6
        '
        Me.PrintPreviewBarCheckItem6.Caption = "Excel File"
        Me.PrintPreviewBarCheckItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarCheckItem6.Enabled = False
        Me.PrintPreviewBarCheckItem6.GroupIndex = 2
        Me.PrintPreviewBarCheckItem6.Hint = "Excel File"
        Me.PrintPreviewBarCheckItem6.Id = 38
        Me.PrintPreviewBarCheckItem6.Name = "PrintPreviewBarCheckItem6"
        '
        'PrintPreviewBarCheckItem7
        '
        Me.PrintPreviewBarCheckItem7.Caption = "RTF File"
        Me.PrintPreviewBarCheckItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarCheckItem7.Enabled = False
        Me.PrintPreviewBarCheckItem7.GroupIndex = 2
        Me.PrintPreviewBarCheckItem7.Hint = "RTF File"
        Me.PrintPreviewBarCheckItem7.Id = 39
        Me.PrintPreviewBarCheckItem7.Name = "PrintPreviewBarCheckItem7"
        '
        'PrintPreviewBarCheckItem8
        '
        Me.PrintPreviewBarCheckItem8.Caption = "Image File"
        Me.PrintPreviewBarCheckItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarCheckItem8.Enabled = False
        Me.PrintPreviewBarCheckItem8.GroupIndex = 2
        Me.PrintPreviewBarCheckItem8.Hint = "Image File"
        Me.PrintPreviewBarCheckItem8.Id = 40
        Me.PrintPreviewBarCheckItem8.Name = "PrintPreviewBarCheckItem8"
        '
        'PrintPreviewBarCheckItem9
        '
        Me.PrintPreviewBarCheckItem9.Caption = "PDF File"
        Me.PrintPreviewBarCheckItem9.Checked = True
        Me.PrintPreviewBarCheckItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarCheckItem9.Enabled = False
        Me.PrintPreviewBarCheckItem9.GroupIndex = 1
        Me.PrintPreviewBarCheckItem9.Hint = "PDF File"
        Me.PrintPreviewBarCheckItem9.Id = 41
        Me.PrintPreviewBarCheckItem9.Name = "PrintPreviewBarCheckItem9"
        '
        'PrintPreviewBarCheckItem10
        '
        Me.PrintPreviewBarCheckItem10.Caption = "Text File"
        Me.PrintPreviewBarCheckItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarCheckItem10.Enabled = False
        Me.PrintPreviewBarCheckItem10.GroupIndex = 1
        Me.PrintPreviewBarCheckItem10.Hint = "Text File"
        Me.PrintPreviewBarCheckItem10.Id = 42
        Me.PrintPreviewBarCheckItem10.Name = "PrintPreviewBarCheckItem10"
        '
        'PrintPreviewBarCheckItem11
        '
        Me.PrintPreviewBarCheckItem11.Caption = "CSV File"
        Me.PrintPreviewBarCheckItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarCheckItem11.Enabled = False
        Me.PrintPreviewBarCheckItem11.GroupIndex = 1
        Me.PrintPreviewBarCheckItem11.Hint = "CSV File"
        Me.PrintPreviewBarCheckItem11.Id = 43
        Me.PrintPreviewBarCheckItem11.Name = "PrintPreviewBarCheckItem11"
        '
        'PrintPreviewBarCheckItem12
        '
        Me.PrintPreviewBarCheckItem12.Caption = "MHT File"
        Me.PrintPreviewBarCheckItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarCheckItem12.Enabled = False
        Me.PrintPreviewBarCheckItem12.GroupIndex = 1
        Me.PrintPreviewBarCheckItem12.Hint = "MHT File"
        Me.PrintPreviewBarCheckItem12.Id = 44
        Me.PrintPreviewBarCheckItem12.Name = "PrintPreviewBarCheckItem12"
        '
        'PrintPreviewBarCheckItem13
        '
        Me.PrintPreviewBarCheckItem13.Caption = "Excel File"
        Me.PrintPreviewBarCheckItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarCheckItem13.Enabled = False
        Me.PrintPreviewBarCheckItem13.GroupIndex = 1
        Me.PrintPreviewBarCheckItem13.Hint = "Excel File"
        Me.PrintPreviewBarCheckItem13.Id = 45
        Me.PrintPreviewBarCheckItem13.Name = "PrintPreviewBarCheckItem13"
        '
        'PrintPreviewBarCheckItem14
        '
        Me.PrintPreviewBarCheckItem14.Caption = "RTF File"
        Me.PrintPreviewBarCheckItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarCheckItem14.Enabled = False
        Me.PrintPreviewBarCheckItem14.GroupIndex = 1
        Me.PrintPreviewBarCheckItem14.Hint = "RTF File"
        Me.PrintPreviewBarCheckItem14.Id = 46
        Me.PrintPreviewBarCheckItem14.Name = "PrintPreviewBarCheckItem14"
        '
        'PrintPreviewBarCheckItem15
        '
        Me.PrintPreviewBarCheckItem15.Caption = "Image File"
        Me.PrintPreviewBarCheckItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarCheckItem15.Enabled = False
        Me.PrintPreviewBarCheckItem15.GroupIndex = 1
        Me.PrintPreviewBarCheckItem15.Hint = "Image File"
        Me.PrintPreviewBarCheckItem15.Id = 47
        Me.PrintPreviewBarCheckItem15.Name = "PrintPreviewBarCheckItem15"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.desc_label_pb)
        Me.Panel2.Controls.Add(Me.account_num_lbl_pb)
        Me.Panel2.Controls.Add(Me.user_pic_pb)
        Me.Panel2.Controls.Add(Me.user_pic)
        Me.Panel2.Controls.Add(Me.account_num_lbl)
        Me.Panel2.Controls.Add(Me.mablaq_adad)
        Me.Panel2.Controls.Add(Me.darvagh)
        Me.Panel2.Controls.Add(Me.mablaq_horoof)
        Me.Panel2.Controls.Add(Me.date_horoof)
        Me.Panel2.Controls.Add(Me.date_adad)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.SimpleButton4)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.desc_label)
        Me.Panel2.Controls.Add(Me.poshtnevisi)
        Me.Panel2.Controls.Add(Me.havleh)
        Me.Panel2.Controls.Add(Me.perferaj)
        Me.Panel2.Controls.Add(Me.mablaq_toman)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(840, 58)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(220, 472)
        Me.Panel2.TabIndex = 10
        '
        'desc_label_pb
        '
        Me.desc_label_pb.Location = New System.Drawing.Point(83, 242)
        Me.desc_label_pb.Name = "desc_label_pb"
        Me.desc_label_pb.Size = New System.Drawing.Size(24, 15)
        Me.desc_label_pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.desc_label_pb.TabIndex = 681
        Me.desc_label_pb.TabStop = False
        Me.desc_label_pb.Tag = "3"
        Me.desc_label_pb.Visible = False
        '
        'account_num_lbl_pb
        '
        Me.account_num_lbl_pb.Location = New System.Drawing.Point(83, 265)
        Me.account_num_lbl_pb.Name = "account_num_lbl_pb"
        Me.account_num_lbl_pb.Size = New System.Drawing.Size(24, 15)
        Me.account_num_lbl_pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.account_num_lbl_pb.TabIndex = 680
        Me.account_num_lbl_pb.TabStop = False
        Me.account_num_lbl_pb.Tag = "4"
        Me.account_num_lbl_pb.Visible = False
        '
        'user_pic_pb
        '
        Me.user_pic_pb.Location = New System.Drawing.Point(83, 286)
        Me.user_pic_pb.Name = "user_pic_pb"
        Me.user_pic_pb.Size = New System.Drawing.Size(24, 15)
        Me.user_pic_pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.user_pic_pb.TabIndex = 679
        Me.user_pic_pb.TabStop = False
        Me.user_pic_pb.Tag = "4"
        Me.user_pic_pb.Visible = False
        '
        'user_pic
        '
        Me.user_pic.AutoSize = True
        Me.user_pic.BackColor = System.Drawing.Color.Transparent
        Me.user_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.user_pic.Location = New System.Drawing.Point(117, 286)
        Me.user_pic.Name = "user_pic"
        Me.user_pic.Size = New System.Drawing.Size(94, 17)
        Me.user_pic.TabIndex = 651
        Me.user_pic.Tag = "4"
        Me.user_pic.Text = "تصویر روی چک"
        Me.user_pic.UseVisualStyleBackColor = False
        '
        'account_num_lbl
        '
        Me.account_num_lbl.AutoSize = True
        Me.account_num_lbl.BackColor = System.Drawing.Color.Transparent
        Me.account_num_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.account_num_lbl.Location = New System.Drawing.Point(121, 263)
        Me.account_num_lbl.Name = "account_num_lbl"
        Me.account_num_lbl.Size = New System.Drawing.Size(90, 17)
        Me.account_num_lbl.TabIndex = 650
        Me.account_num_lbl.Tag = "4"
        Me.account_num_lbl.Text = "شماره حساب"
        Me.account_num_lbl.UseVisualStyleBackColor = False
        '
        'mablaq_adad
        '
        Me.mablaq_adad.AutoSize = True
        Me.mablaq_adad.BackColor = System.Drawing.Color.Transparent
        Me.mablaq_adad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mablaq_adad.Location = New System.Drawing.Point(112, 194)
        Me.mablaq_adad.Name = "mablaq_adad"
        Me.mablaq_adad.Size = New System.Drawing.Size(99, 17)
        Me.mablaq_adad.TabIndex = 649
        Me.mablaq_adad.Tag = "9999"
        Me.mablaq_adad.Text = "مبلغ چک به ریال"
        Me.mablaq_adad.UseVisualStyleBackColor = False
        '
        'darvagh
        '
        Me.darvagh.AutoSize = True
        Me.darvagh.BackColor = System.Drawing.Color.Transparent
        Me.darvagh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.darvagh.Location = New System.Drawing.Point(155, 148)
        Me.darvagh.Name = "darvagh"
        Me.darvagh.Size = New System.Drawing.Size(56, 17)
        Me.darvagh.TabIndex = 648
        Me.darvagh.Tag = "9999"
        Me.darvagh.Text = "در وجه"
        Me.darvagh.UseVisualStyleBackColor = False
        '
        'mablaq_horoof
        '
        Me.mablaq_horoof.AutoSize = True
        Me.mablaq_horoof.BackColor = System.Drawing.Color.Transparent
        Me.mablaq_horoof.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mablaq_horoof.Location = New System.Drawing.Point(70, 125)
        Me.mablaq_horoof.Name = "mablaq_horoof"
        Me.mablaq_horoof.Size = New System.Drawing.Size(141, 17)
        Me.mablaq_horoof.TabIndex = 647
        Me.mablaq_horoof.Tag = "9999"
        Me.mablaq_horoof.Text = "مبلغ به ریال بصورت حروف"
        Me.mablaq_horoof.UseVisualStyleBackColor = False
        '
        'date_horoof
        '
        Me.date_horoof.AutoSize = True
        Me.date_horoof.BackColor = System.Drawing.Color.Transparent
        Me.date_horoof.Cursor = System.Windows.Forms.Cursors.Hand
        Me.date_horoof.Location = New System.Drawing.Point(101, 79)
        Me.date_horoof.Name = "date_horoof"
        Me.date_horoof.Size = New System.Drawing.Size(110, 17)
        Me.date_horoof.TabIndex = 646
        Me.date_horoof.Tag = "9999"
        Me.date_horoof.Text = "تاریخ بصورت حروف"
        Me.date_horoof.UseVisualStyleBackColor = False
        '
        'date_adad
        '
        Me.date_adad.AutoSize = True
        Me.date_adad.BackColor = System.Drawing.Color.Transparent
        Me.date_adad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.date_adad.Location = New System.Drawing.Point(100, 56)
        Me.date_adad.Name = "date_adad"
        Me.date_adad.Size = New System.Drawing.Size(111, 17)
        Me.date_adad.TabIndex = 645
        Me.date_adad.Tag = "9999"
        Me.date_adad.Text = "تاریخ بصورت عددی"
        Me.date_adad.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(1, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(214, 30)
        Me.Label2.TabIndex = 644
        Me.Label2.Text = "موارد ی که می خواهید در برگه چاپ شوند"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SimpleButton4
        '
        Me.SimpleButton4.BackColor = System.Drawing.SystemColors.Control
        Me.SimpleButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton4.Image = CType(resources.GetObject("SimpleButton4.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(94, 367)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(117, 35)
        Me.SimpleButton4.TabIndex = 643
        Me.SimpleButton4.TabStop = False
        Me.SimpleButton4.Text = " ذخیره متن  F5"
        Me.SimpleButton4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SimpleButton4.UseVisualStyleBackColor = False
        '
        'PrintControl1
        '
        Me.PrintControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PrintControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintControl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintControl1.IsMetric = True
        Me.PrintControl1.Location = New System.Drawing.Point(0, 58)
        Me.PrintControl1.Name = "PrintControl1"
        Me.PrintControl1.Size = New System.Drawing.Size(840, 472)
        Me.PrintControl1.TabIndex = 15
        Me.PrintControl1.TooltipFont = New System.Drawing.Font("Tahoma", 8.25!)
        '
        'preview_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 558)
        Me.Controls.Add(Me.PrintControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "preview_form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پیش نمابش چاپ روی چک"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PrintBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintPreviewRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.desc_label_pb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.account_num_lbl_pb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.user_pic_pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PrintBarManager1 As DevExpress.XtraPrinting.Preview.PrintBarManager
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents ZoomBarEditItem1 As DevExpress.XtraPrinting.Preview.ZoomBarEditItem
    Friend WithEvents PrintPreviewRepositoryItemComboBox1 As DevExpress.XtraPrinting.Preview.PrintPreviewRepositoryItemComboBox
    Friend WithEvents PrintPreviewBarItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem16 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem18 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem19 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem20 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem21 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem22 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PreviewBar2 As DevExpress.XtraPrinting.Preview.PreviewBar
    Friend WithEvents PrintPreviewStaticItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents PrintPreviewStaticItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents PrintPreviewStaticItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents PrintPreviewSubItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents PrintPreviewSubItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents PrintPreviewSubItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents PrintPreviewBarItem23 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem24 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents BarToolbarsListItem1 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents PrintPreviewSubItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PrintPreviewBarCheckItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents desc_label As System.Windows.Forms.CheckBox
    Friend WithEvents perferaj As System.Windows.Forms.CheckBox
    Friend WithEvents havleh As System.Windows.Forms.CheckBox
    Friend WithEvents poshtnevisi As System.Windows.Forms.CheckBox
    Friend WithEvents mablaq_toman As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents chq_countLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As System.Windows.Forms.Button
    Friend WithEvents SimpleButton4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents PrintControl1 As DevExpress.XtraPrinting.Control.PrintControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents date_adad As System.Windows.Forms.CheckBox
    Friend WithEvents date_horoof As System.Windows.Forms.CheckBox
    Friend WithEvents mablaq_horoof As System.Windows.Forms.CheckBox
    Friend WithEvents darvagh As System.Windows.Forms.CheckBox
    Friend WithEvents mablaq_adad As System.Windows.Forms.CheckBox
    Friend WithEvents account_num_lbl As System.Windows.Forms.CheckBox
    Friend WithEvents user_pic As System.Windows.Forms.CheckBox
    Friend WithEvents desc_label_pb As System.Windows.Forms.PictureBox
    Friend WithEvents account_num_lbl_pb As System.Windows.Forms.PictureBox
    Friend WithEvents user_pic_pb As System.Windows.Forms.PictureBox
End Class
