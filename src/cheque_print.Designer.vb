<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheque_print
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
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cheque_print))
        Me.Style1 = New DevExpress.XtraReports.UI.XRControlStyle
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.mablaq_adad = New DevExpress.XtraReports.UI.XRLabel
        Me.mablaq_horoof = New DevExpress.XtraReports.UI.XRLabel
        Me.mablaq_toman = New DevExpress.XtraReports.UI.XRLabel
        Me.perferaj = New DevExpress.XtraReports.UI.XRLabel
        Me.poshtnevisi = New DevExpress.XtraReports.UI.XRLabel
        Me.date_adad = New DevExpress.XtraReports.UI.XRLabel
        Me.date_horoof = New DevExpress.XtraReports.UI.XRLabel
        Me.havleh = New DevExpress.XtraReports.UI.XRLabel
        Me.darvagh = New DevExpress.XtraReports.UI.XRLabel
        Me.PictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Style1
        '
        Me.Style1.Name = "Style1"
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.mablaq_adad, Me.mablaq_horoof, Me.mablaq_toman, Me.perferaj, Me.poshtnevisi, Me.date_adad, Me.date_horoof, Me.havleh, Me.darvagh, Me.PictureBox1})
        Me.PageHeader.Height = 765
        Me.PageHeader.Name = "PageHeader"
        '
        'mablaq_adad
        '
        Me.mablaq_adad.Angle = 90
        Me.mablaq_adad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.price", "{0:'#/' #,# '//#'}")})
        Me.mablaq_adad.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.mablaq_adad.Location = New System.Drawing.Point(167, 50)
        Me.mablaq_adad.Name = "mablaq_adad"
        Me.mablaq_adad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mablaq_adad.ParentStyleUsing.UseFont = False
        Me.mablaq_adad.Size = New System.Drawing.Size(25, 417)
        Me.mablaq_adad.Text = "282320000"
        Me.mablaq_adad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'mablaq_horoof
        '
        Me.mablaq_horoof.Angle = 90
        Me.mablaq_horoof.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.mablaq_horoof.Location = New System.Drawing.Point(608, 58)
        Me.mablaq_horoof.Name = "mablaq_horoof"
        Me.mablaq_horoof.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mablaq_horoof.ParentStyleUsing.UseFont = False
        Me.mablaq_horoof.Size = New System.Drawing.Size(34, 384)
        Me.mablaq_horoof.Text = "بیست و هشت  میلیون و دویست و سی و دو هزار ریال "
        '
        'mablaq_toman
        '
        Me.mablaq_toman.Angle = 90
        Me.mablaq_toman.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.mablaq_toman.Location = New System.Drawing.Point(0, 0)
        Me.mablaq_toman.Name = "mablaq_toman"
        Me.mablaq_toman.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mablaq_toman.ParentStyleUsing.UseFont = False
        Me.mablaq_toman.Size = New System.Drawing.Size(5, 5)
        Me.mablaq_toman.Text = "بیست و هشت  میلیون و دویست و سی و دو هزار تومان "
        '
        'perferaj
        '
        Me.perferaj.Angle = 90
        Me.perferaj.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.price", "{0:'##' #,# 'RLS'}")})
        Me.perferaj.Font = New System.Drawing.Font("B Traffic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.perferaj.Location = New System.Drawing.Point(525, 175)
        Me.perferaj.Name = "perferaj"
        Me.perferaj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.perferaj.ParentStyleUsing.UseFont = False
        Me.perferaj.Size = New System.Drawing.Size(33, 175)
        XrSummary1.FormatString = "{0:'##' #,# 'RLS'}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        Me.perferaj.Summary = XrSummary1
        Me.perferaj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'poshtnevisi
        '
        Me.poshtnevisi.Angle = 90
        Me.poshtnevisi.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.poshtnevisi.Location = New System.Drawing.Point(117, 50)
        Me.poshtnevisi.Name = "poshtnevisi"
        Me.poshtnevisi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.poshtnevisi.ParentStyleUsing.UseFont = False
        Me.poshtnevisi.Size = New System.Drawing.Size(25, 417)
        Me.poshtnevisi.Text = "فاقد هر نوع قلم خوردگی است"
        '
        'date_adad
        '
        Me.date_adad.Angle = 90
        Me.date_adad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.check_date", "")})
        Me.date_adad.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.date_adad.Location = New System.Drawing.Point(675, 67)
        Me.date_adad.Name = "date_adad"
        Me.date_adad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.date_adad.ParentStyleUsing.UseFont = False
        Me.date_adad.Size = New System.Drawing.Size(33, 166)
        Me.date_adad.Text = "date_adad"
        Me.date_adad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'date_horoof
        '
        Me.date_horoof.Angle = 90
        Me.date_horoof.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.date_horoof.Location = New System.Drawing.Point(292, 150)
        Me.date_horoof.Name = "date_horoof"
        Me.date_horoof.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.date_horoof.ParentStyleUsing.UseFont = False
        Me.date_horoof.Size = New System.Drawing.Size(28, 417)
        Me.date_horoof.Text = "بیستم فروردین ماه سال یکهزار و سیضد و هشتاد و نه"
        '
        'havleh
        '
        Me.havleh.Angle = 90
        Me.havleh.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.havleh.Location = New System.Drawing.Point(42, 50)
        Me.havleh.Name = "havleh"
        Me.havleh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.havleh.ParentStyleUsing.UseFont = False
        Me.havleh.Size = New System.Drawing.Size(28, 50)
        Me.havleh.Text = "*****"
        '
        'darvagh
        '
        Me.darvagh.Angle = 90
        Me.darvagh.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info.dar_vaghe", "***###{0}")})
        Me.darvagh.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.darvagh.Location = New System.Drawing.Point(200, 50)
        Me.darvagh.Name = "darvagh"
        Me.darvagh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.darvagh.ParentStyleUsing.UseFont = False
        Me.darvagh.Size = New System.Drawing.Size(33, 417)
        Me.darvagh.Text = "darvagh"
        Me.darvagh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(245, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(337, 715)
        Me.PictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'PageFooter
        '
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        '
        'cheque_print
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 100)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.Style1})
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents mablaq_adad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents mablaq_horoof As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents mablaq_toman As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents perferaj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents poshtnevisi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents date_adad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents date_horoof As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents havleh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents darvagh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Style1 As DevExpress.XtraReports.UI.XRControlStyle
End Class
