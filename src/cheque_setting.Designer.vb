<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheque_setting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cheque_setting))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.help_butt = New System.Windows.Forms.Button
        Me.print_prev = New System.Windows.Forms.Button
        Me.save_butt = New System.Windows.Forms.Button
        Me.pic_butt = New System.Windows.Forms.Button
        Me.ff = New System.Windows.Forms.FontDialog
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Cyvoro2 = New zaltatra.cyvoro2
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.panel_main = New System.Windows.Forms.Panel
        Me.havaleh_kard = New System.Windows.Forms.TextBox
        Me.date_horoof = New System.Windows.Forms.TextBox
        Me.price_toman = New System.Windows.Forms.TextBox
        Me.price_horoof = New System.Windows.Forms.TextBox
        Me.price_adad = New System.Windows.Forms.TextBox
        Me.qalam_khordegi = New System.Windows.Forms.TextBox
        Me.sett_butt = New DevExpress.XtraEditors.PopupContainerEdit
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.font_textbox = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.widthEdit = New DevExpress.XtraEditors.SpinEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.hightSpin = New DevExpress.XtraEditors.SpinEdit
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.perferaj = New System.Windows.Forms.TextBox
        Me.dar_vagh = New System.Windows.Forms.TextBox
        Me.date_adad = New System.Windows.Forms.TextBox
        Me.PictureBox = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_main.SuspendLayout()
        CType(Me.sett_butt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.font_textbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.widthEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hightSpin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "*.jpg Files|*.jpg"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(288, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 14)
        Me.Label1.TabIndex = 5
        Me.Label1.Tag = "9999"
        Me.Label1.Text = "اندازه چک:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(247, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Tag = "9999"
        Me.Label2.Text = "طول :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(107, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 14)
        Me.Label3.TabIndex = 7
        Me.Label3.Tag = "9999"
        Me.Label3.Text = "عرض:"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(197, 7)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Mask.EditMask = "n0"
        Me.TextEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit1.Size = New System.Drawing.Size(48, 20)
        Me.TextEdit1.TabIndex = 0
        Me.TextEdit1.Tag = "9999"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(156, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 14)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "میلیمتر"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 14)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "میلیمتر"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(58, 7)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit2.Properties.Mask.EditMask = "n0"
        Me.TextEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit2.Size = New System.Drawing.Size(48, 20)
        Me.TextEdit2.TabIndex = 1
        Me.TextEdit2.Tag = "9999"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.help_butt)
        Me.PanelControl1.Controls.Add(Me.print_prev)
        Me.PanelControl1.Controls.Add(Me.save_butt)
        Me.PanelControl1.Controls.Add(Me.pic_butt)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(838, 38)
        Me.PanelControl1.TabIndex = 0
        '
        'help_butt
        '
        Me.help_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.help_butt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.help_butt.Image = CType(resources.GetObject("help_butt.Image"), System.Drawing.Image)
        Me.help_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.help_butt.Location = New System.Drawing.Point(637, 6)
        Me.help_butt.Name = "help_butt"
        Me.help_butt.Size = New System.Drawing.Size(68, 28)
        Me.help_butt.TabIndex = 623
        Me.help_butt.TabStop = False
        Me.help_butt.Text = "F1 راهنما"
        '
        'print_prev
        '
        Me.print_prev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.print_prev.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.print_prev.Image = My.Resources.Resources.PrintHS
        Me.print_prev.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.print_prev.Location = New System.Drawing.Point(496, 6)
        Me.print_prev.Name = "print_prev"
        Me.print_prev.Size = New System.Drawing.Size(135, 28)
        Me.print_prev.TabIndex = 622
        Me.print_prev.TabStop = False
        Me.print_prev.Text = "پیش نمایش چاپ F6"
        Me.print_prev.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.print_prev.Visible = False
        '
        'save_butt
        '
        Me.save_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.save_butt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.save_butt.Image = CType(resources.GetObject("save_butt.Image"), System.Drawing.Image)
        Me.save_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.save_butt.Location = New System.Drawing.Point(715, 5)
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(118, 28)
        Me.save_butt.TabIndex = 621
        Me.save_butt.TabStop = False
        Me.save_butt.Text = "F5 ذخیره تغییرات "
        Me.save_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pic_butt
        '
        Me.pic_butt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pic_butt.Image = CType(resources.GetObject("pic_butt.Image"), System.Drawing.Image)
        Me.pic_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pic_butt.Location = New System.Drawing.Point(354, 6)
        Me.pic_butt.Name = "pic_butt"
        Me.pic_butt.Size = New System.Drawing.Size(135, 28)
        Me.pic_butt.TabIndex = 13
        Me.pic_butt.Text = "انتخاب تصویر چک F7"
        Me.pic_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Lilian"
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'panel_main
        '
        Me.panel_main.BackgroundImage = CType(resources.GetObject("panel_main.BackgroundImage"), System.Drawing.Image)
        Me.panel_main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panel_main.Controls.Add(Me.havaleh_kard)
        Me.panel_main.Controls.Add(Me.date_horoof)
        Me.panel_main.Controls.Add(Me.price_toman)
        Me.panel_main.Controls.Add(Me.price_horoof)
        Me.panel_main.Controls.Add(Me.price_adad)
        Me.panel_main.Controls.Add(Me.qalam_khordegi)
        Me.panel_main.Controls.Add(Me.sett_butt)
        Me.panel_main.Controls.Add(Me.perferaj)
        Me.panel_main.Controls.Add(Me.dar_vagh)
        Me.panel_main.Controls.Add(Me.date_adad)
        Me.panel_main.Controls.Add(Me.PopupContainerControl1)
        Me.panel_main.Controls.Add(Me.PictureBox)
        Me.panel_main.Location = New System.Drawing.Point(3, 41)
        Me.panel_main.Name = "panel_main"
        Me.panel_main.Size = New System.Drawing.Size(715, 337)
        Me.panel_main.TabIndex = 35
        '
        'havaleh_kard
        '
        Me.havaleh_kard.AllowDrop = True
        Me.havaleh_kard.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.havaleh_kard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.havaleh_kard.Location = New System.Drawing.Point(55, 167)
        Me.havaleh_kard.Multiline = True
        Me.havaleh_kard.Name = "havaleh_kard"
        Me.havaleh_kard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.havaleh_kard.Size = New System.Drawing.Size(98, 22)
        Me.havaleh_kard.TabIndex = 36
        Me.havaleh_kard.Text = "*********"
        Me.havaleh_kard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'date_horoof
        '
        Me.date_horoof.AllowDrop = True
        Me.date_horoof.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.date_horoof.Font = New System.Drawing.Font("B Traffic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.date_horoof.Location = New System.Drawing.Point(140, 87)
        Me.date_horoof.Multiline = True
        Me.date_horoof.Name = "date_horoof"
        Me.date_horoof.Size = New System.Drawing.Size(457, 30)
        Me.date_horoof.TabIndex = 24
        Me.date_horoof.Text = "یکم فروردین ماه یک هزار و سیصد و هشتاد وشش"
        '
        'price_toman
        '
        Me.price_toman.AllowDrop = True
        Me.price_toman.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.price_toman.Font = New System.Drawing.Font("B Traffic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.price_toman.Location = New System.Drawing.Point(86, 195)
        Me.price_toman.Multiline = True
        Me.price_toman.Name = "price_toman"
        Me.price_toman.Size = New System.Drawing.Size(178, 25)
        Me.price_toman.TabIndex = 34
        Me.price_toman.Text = "دومیلیون و سیصد هزار ریال تمام"
        '
        'price_horoof
        '
        Me.price_horoof.AllowDrop = True
        Me.price_horoof.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.price_horoof.Font = New System.Drawing.Font("B Traffic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.price_horoof.Location = New System.Drawing.Point(90, 114)
        Me.price_horoof.Multiline = True
        Me.price_horoof.Name = "price_horoof"
        Me.price_horoof.Size = New System.Drawing.Size(353, 27)
        Me.price_horoof.TabIndex = 2
        Me.price_horoof.Text = "بیست میلیون و هفتصد هزار ریال "
        '
        'price_adad
        '
        Me.price_adad.AllowDrop = True
        Me.price_adad.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.price_adad.Font = New System.Drawing.Font("B Traffic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.price_adad.Location = New System.Drawing.Point(103, 225)
        Me.price_adad.Multiline = True
        Me.price_adad.Name = "price_adad"
        Me.price_adad.Size = New System.Drawing.Size(149, 22)
        Me.price_adad.TabIndex = 21
        Me.price_adad.Text = "##23000000##"
        Me.price_adad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qalam_khordegi
        '
        Me.qalam_khordegi.AllowDrop = True
        Me.qalam_khordegi.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.qalam_khordegi.Font = New System.Drawing.Font("B Traffic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.qalam_khordegi.Location = New System.Drawing.Point(62, 273)
        Me.qalam_khordegi.Multiline = True
        Me.qalam_khordegi.Name = "qalam_khordegi"
        Me.qalam_khordegi.Size = New System.Drawing.Size(181, 29)
        Me.qalam_khordegi.TabIndex = 32
        Me.qalam_khordegi.Text = "فاقد هرگونه قلم خوردگی است"
        '
        'sett_butt
        '
        Me.sett_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sett_butt.EditValue = "تنظیمات"
        Me.sett_butt.Location = New System.Drawing.Point(447, 115)
        Me.sett_butt.Name = "sett_butt"
        Me.sett_butt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sett_butt.Properties.Appearance.Options.UseFont = True
        Me.sett_butt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, CType(resources.GetObject("sett_butt.Properties.Buttons"), System.Drawing.Image))})
        Me.sett_butt.Properties.CloseOnLostFocus = False
        Me.sett_butt.Properties.PopupControl = Me.PopupContainerControl1
        Me.sett_butt.Size = New System.Drawing.Size(25, 21)
        Me.sett_butt.TabIndex = 23
        Me.sett_butt.ToolTip = "تنظیمات مربوطه"
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.GroupControl1)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(478, 3)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(237, 133)
        Me.PopupContainerControl1.TabIndex = 19
        '
        'GroupControl1
        '
        Me.GroupControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.font_textbox)
        Me.GroupControl1.Controls.Add(Me.PanelControl2)
        Me.GroupControl1.Controls.Add(Me.widthEdit)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.hightSpin)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Location = New System.Drawing.Point(2, 1)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(233, 124)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "GroupControl1"
        '
        'font_textbox
        '
        Me.font_textbox.Location = New System.Drawing.Point(13, 80)
        Me.font_textbox.Name = "font_textbox"
        Me.font_textbox.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.font_textbox.Properties.Appearance.Options.UseForeColor = True
        Me.font_textbox.Properties.Mask.EditMask = "n0"
        Me.font_textbox.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.font_textbox.Size = New System.Drawing.Size(156, 20)
        Me.font_textbox.TabIndex = 18
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl2.Location = New System.Drawing.Point(11, 85)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(207, 1)
        Me.PanelControl2.TabIndex = 17
        '
        'widthEdit
        '
        Me.widthEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.widthEdit.Location = New System.Drawing.Point(121, 24)
        Me.widthEdit.Name = "widthEdit"
        Me.widthEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.widthEdit.Size = New System.Drawing.Size(48, 20)
        Me.widthEdit.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(172, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 14)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "طول:"
        '
        'hightSpin
        '
        Me.hightSpin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.hightSpin.Location = New System.Drawing.Point(121, 50)
        Me.hightSpin.Name = "hightSpin"
        Me.hightSpin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.hightSpin.Size = New System.Drawing.Size(48, 20)
        Me.hightSpin.TabIndex = 15
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(172, 78)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(46, 25)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "فونت"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(172, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 14)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "عرض:"
        '
        'perferaj
        '
        Me.perferaj.AllowDrop = True
        Me.perferaj.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.perferaj.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.perferaj.Location = New System.Drawing.Point(337, 255)
        Me.perferaj.Multiline = True
        Me.perferaj.Name = "perferaj"
        Me.perferaj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.perferaj.Size = New System.Drawing.Size(149, 22)
        Me.perferaj.TabIndex = 30
        Me.perferaj.Text = "##23000000##"
        '
        'dar_vagh
        '
        Me.dar_vagh.AllowDrop = True
        Me.dar_vagh.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.dar_vagh.Font = New System.Drawing.Font("B Traffic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dar_vagh.Location = New System.Drawing.Point(188, 165)
        Me.dar_vagh.Multiline = True
        Me.dar_vagh.Name = "dar_vagh"
        Me.dar_vagh.Size = New System.Drawing.Size(416, 30)
        Me.dar_vagh.TabIndex = 28
        Me.dar_vagh.Text = "آقای علی احمدی بابت حساب دفتری----------------------"
        '
        'date_adad
        '
        Me.date_adad.AllowDrop = True
        Me.date_adad.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.date_adad.Font = New System.Drawing.Font("B Traffic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.date_adad.Location = New System.Drawing.Point(466, 52)
        Me.date_adad.Multiline = True
        Me.date_adad.Name = "date_adad"
        Me.date_adad.Size = New System.Drawing.Size(102, 26)
        Me.date_adad.TabIndex = 26
        Me.date_adad.Text = "1386/12/12"
        Me.date_adad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox
        '
        Me.PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox.Image = My.Resources.Resources.Item48_jpg
        Me.PictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(715, 337)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox.TabIndex = 37
        Me.PictureBox.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(-4, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(240, 14)
        Me.Label8.TabIndex = 642
        Me.Label8.Text = "تنظیم فونت  در نسخه 5 قابل دسترسی است "
        '
        'cheque_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(838, 477)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.panel_main)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cheque_setting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیم چک بصورت دستی"
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_main.ResumeLayout(False)
        Me.panel_main.PerformLayout()
        CType(Me.sett_butt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.font_textbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.widthEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hightSpin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents price_horoof As System.Windows.Forms.TextBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents widthEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents hightSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ff As System.Windows.Forms.FontDialog
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents font_textbox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents pic_butt As System.Windows.Forms.Button
    Friend WithEvents price_adad As System.Windows.Forms.TextBox
    Friend WithEvents sett_butt As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents date_horoof As System.Windows.Forms.TextBox
    Friend WithEvents date_adad As System.Windows.Forms.TextBox
    Friend WithEvents dar_vagh As System.Windows.Forms.TextBox
    Friend WithEvents perferaj As System.Windows.Forms.TextBox
    Friend WithEvents qalam_khordegi As System.Windows.Forms.TextBox
    Friend WithEvents price_toman As System.Windows.Forms.TextBox
    Friend WithEvents panel_main As System.Windows.Forms.Panel
    Friend WithEvents havaleh_kard As System.Windows.Forms.TextBox
    Friend WithEvents save_butt As System.Windows.Forms.Button
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents print_prev As System.Windows.Forms.Button
    Friend WithEvents Cyvoro2 As zaltatra.cyvoro2
    Friend WithEvents help_butt As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
