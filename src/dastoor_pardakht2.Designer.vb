<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dastoor_pardakht2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReports Designer
    'It can be modified using the XtraReports Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.company_name = New DevExpress.XtraReports.UI.XRLabel
        Me.title_label = New DevExpress.XtraReports.UI.XRLabel
        Me.bank_label = New DevExpress.XtraReports.UI.XRLabel
        Me.date_label = New DevExpress.XtraReports.UI.XRLabel
        Me.girandeh_label = New DevExpress.XtraReports.UI.XRLabel
        Me.cheq_num_label = New DevExpress.XtraReports.UI.XRLabel
        Me.price_horoof = New DevExpress.XtraReports.UI.XRLabel
        Me.desc_label = New DevExpress.XtraReports.UI.XRLabel
        Me.manager_name = New DevExpress.XtraReports.UI.XRLabel
        Me.manager_sign = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.company_name, Me.title_label, Me.bank_label, Me.date_label, Me.girandeh_label, Me.cheq_num_label, Me.price_horoof, Me.desc_label, Me.manager_name, Me.manager_sign})
        Me.PageHeader.Height = 600
        Me.PageHeader.Name = "PageHeader"
        '
        'company_name
        '
        Me.company_name.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.company_name.Location = New System.Drawing.Point(200, 20)
        Me.company_name.Name = "company_name"
        Me.company_name.Size = New System.Drawing.Size(427, 30)
        Me.company_name.Text = "company_name"
        Me.company_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'title_label
        '
        Me.title_label.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.title_label.Location = New System.Drawing.Point(250, 60)
        Me.title_label.Name = "title_label"
        Me.title_label.Size = New System.Drawing.Size(327, 30)
        Me.title_label.Text = "دستور پرداخت"
        Me.title_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'bank_label
        '
        Me.bank_label.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.start")})
        Me.bank_label.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bank_label.Location = New System.Drawing.Point(400, 110)
        Me.bank_label.Name = "bank_label"
        Me.bank_label.Size = New System.Drawing.Size(327, 25)
        Me.bank_label.Text = "[start]"
        Me.bank_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'date_label
        '
        Me.date_label.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.check_date")})
        Me.date_label.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.date_label.Location = New System.Drawing.Point(50, 110)
        Me.date_label.Name = "date_label"
        Me.date_label.Size = New System.Drawing.Size(250, 25)
        Me.date_label.Text = "[check_date]"
        Me.date_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'girandeh_label
        '
        Me.girandeh_label.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.girandeh", "در وجه: {0}")})
        Me.girandeh_label.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.girandeh_label.Location = New System.Drawing.Point(50, 160)
        Me.girandeh_label.Name = "girandeh_label"
        Me.girandeh_label.Size = New System.Drawing.Size(677, 25)
        Me.girandeh_label.Text = "[girandeh]"
        Me.girandeh_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cheq_num_label
        '
        Me.cheq_num_label.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.cheq_num", "شماره چک: {0}")})
        Me.cheq_num_label.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cheq_num_label.Location = New System.Drawing.Point(400, 210)
        Me.cheq_num_label.Name = "cheq_num_label"
        Me.cheq_num_label.Size = New System.Drawing.Size(327, 25)
        Me.cheq_num_label.Text = "[cheq_num]"
        Me.cheq_num_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'price_horoof
        '
        Me.price_horoof.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.price_horoof.Location = New System.Drawing.Point(50, 260)
        Me.price_horoof.Name = "price_horoof"
        Me.price_horoof.Size = New System.Drawing.Size(677, 25)
        Me.price_horoof.Text = "price_horoof"
        Me.price_horoof.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'desc_label
        '
        Me.desc_label.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.desc", "بابت: {0}")})
        Me.desc_label.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.desc_label.Location = New System.Drawing.Point(50, 360)
        Me.desc_label.Name = "desc_label"
        Me.desc_label.Size = New System.Drawing.Size(677, 25)
        Me.desc_label.Text = "[desc]"
        Me.desc_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'manager_name
        '
        Me.manager_name.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.manager_name.Location = New System.Drawing.Point(450, 450)
        Me.manager_name.Name = "manager_name"
        Me.manager_name.Size = New System.Drawing.Size(277, 25)
        Me.manager_name.Text = "manager_name"
        Me.manager_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'manager_sign
        '
        Me.manager_sign.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.manager_sign.Location = New System.Drawing.Point(50, 450)
        Me.manager_sign.Name = "manager_sign"
        Me.manager_sign.Size = New System.Drawing.Size(277, 25)
        Me.manager_sign.Text = "manager_sign"
        Me.manager_sign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        '
        'dastoor_pardakht2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "info"
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents company_name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents title_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bank_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents date_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents girandeh_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cheq_num_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents price_horoof As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents desc_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents manager_name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents manager_sign As DevExpress.XtraReports.UI.XRLabel
End Class
