Imports DevExpress.XtraReports.UI

''' <summary>
''' One Detail band per info_print row, and every row after the first starts a new page. Labels
''' cannot grow, so long text is clipped instead of shifting the fixed layout.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class cheque_print2
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Building the layout in InitializeComponent also wires the report to the Cyvoro3 dataset's
    ''' info_print table, so every label binding resolves as soon as the instance exists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer added no container components, and nothing is
        ' released when called from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            ' Frees the components held in the designer container before the base report is
            ' disposed.
            components.Dispose()
        End If
        ' Runs in both cases so the base report always disposes.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cheque_print2))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Style1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.user_pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.account_num_lbl = New DevExpress.XtraReports.UI.XRLabel()
        Me.desc_label = New DevExpress.XtraReports.UI.XRLabel()
        Me.date_adad = New DevExpress.XtraReports.UI.XRLabel()
        Me.mablaq_toman = New DevExpress.XtraReports.UI.XRLabel()
        Me.mablaq_adad = New DevExpress.XtraReports.UI.XRLabel()
        Me.darvagh = New DevExpress.XtraReports.UI.XRLabel()
        Me.havleh = New DevExpress.XtraReports.UI.XRLabel()
        Me.date_horoof = New DevExpress.XtraReports.UI.XRLabel()
        Me.poshtnevisi = New DevExpress.XtraReports.UI.XRLabel()
        Me.perferaj = New DevExpress.XtraReports.UI.XRLabel()
        Me.mablaq_horoof = New DevExpress.XtraReports.UI.XRLabel()
        Me.PictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Cyvoro3 = New zaltatra.cyvoro3()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Info_printTableAdapter1 = New zaltatra.cyvoro3TableAdapters.info_printTableAdapter()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.Cyvoro3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Style1
        '
        Me.Style1.BackColor = System.Drawing.Color.Transparent
        Me.Style1.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Style1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.Style1.BorderWidth = 1
        Me.Style1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Style1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Style1.Name = "Style1"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.user_pic, Me.account_num_lbl, Me.desc_label, Me.date_adad, Me.mablaq_toman, Me.mablaq_adad, Me.darvagh, Me.havleh, Me.date_horoof, Me.poshtnevisi, Me.perferaj, Me.mablaq_horoof, Me.PictureBox1})
        Me.Detail.HeightF = 828.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'user_pic
        '
        Me.user_pic.Image = CType(resources.GetObject("user_pic.Image"), System.Drawing.Image)
        Me.user_pic.LocationFloat = New DevExpress.Utils.PointFloat(178.8333!, 178.8334!)
        Me.user_pic.Name = "user_pic"
        Me.user_pic.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.user_pic.SizeF = New System.Drawing.SizeF(67.0!, 62.16663!)
        Me.user_pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'account_num_lbl
        '
        Me.account_num_lbl.CanGrow = False
        Me.account_num_lbl.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.acc_owner_name")})
        Me.account_num_lbl.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.account_num_lbl.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 583.3333!)
        Me.account_num_lbl.Name = "account_num_lbl"
        Me.account_num_lbl.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.account_num_lbl.SizeF = New System.Drawing.SizeF(242.0!, 33.66669!)
        Me.account_num_lbl.Text = "account_num_lbl"
        Me.account_num_lbl.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'desc_label
        '
        Me.desc_label.CanGrow = False
        Me.desc_label.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.desc")})
        Me.desc_label.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.desc_label.LocationFloat = New DevExpress.Utils.PointFloat(350.0!, 375.0!)
        Me.desc_label.Name = "desc_label"
        Me.desc_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.desc_label.SizeF = New System.Drawing.SizeF(391.0!, 42.0!)
        Me.desc_label.Text = "desc_label"
        Me.desc_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'date_adad
        '
        Me.date_adad.CanGrow = False
        Me.date_adad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.check_date")})
        Me.date_adad.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.date_adad.LocationFloat = New DevExpress.Utils.PointFloat(308.0!, 275.0!)
        Me.date_adad.Name = "date_adad"
        Me.date_adad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.date_adad.SizeF = New System.Drawing.SizeF(433.0!, 33.0!)
        Me.date_adad.Text = "date_adad"
        Me.date_adad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'mablaq_toman
        '
        Me.mablaq_toman.CanGrow = False
        Me.mablaq_toman.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.mablaq_toman_horoof")})
        Me.mablaq_toman.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.mablaq_toman.ForeColor = System.Drawing.Color.Black
        Me.mablaq_toman.LocationFloat = New DevExpress.Utils.PointFloat(459.0!, 82.62501!)
        Me.mablaq_toman.Name = "mablaq_toman"
        Me.mablaq_toman.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mablaq_toman.SizeF = New System.Drawing.SizeF(283.0!, 33.0!)
        Me.mablaq_toman.Text = "mablaq_toman"
        Me.mablaq_toman.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'mablaq_adad
        '
        Me.mablaq_adad.CanGrow = False
        Me.mablaq_adad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.price", "{0:'#/' #,# '//#'}")})
        Me.mablaq_adad.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.mablaq_adad.LocationFloat = New DevExpress.Utils.PointFloat(566.0001!, 333.0!)
        Me.mablaq_adad.Name = "mablaq_adad"
        Me.mablaq_adad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mablaq_adad.SizeF = New System.Drawing.SizeF(175.0!, 25.0!)
        Me.mablaq_adad.Text = "mablaq_adad"
        Me.mablaq_adad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'darvagh
        '
        Me.darvagh.CanGrow = False
        Me.darvagh.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.dar_vaghe", "{0}")})
        Me.darvagh.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.darvagh.LocationFloat = New DevExpress.Utils.PointFloat(296.875!, 428.8333!)
        Me.darvagh.Name = "darvagh"
        Me.darvagh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.darvagh.SizeF = New System.Drawing.SizeF(444.125!, 42.0!)
        Me.darvagh.StylePriority.UseTextAlignment = False
        Me.darvagh.Text = "darvagh"
        Me.darvagh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'havleh
        '
        Me.havleh.CanGrow = False
        Me.havleh.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.havalehkard_text")})
        Me.havleh.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.havleh.LocationFloat = New DevExpress.Utils.PointFloat(474.0!, 540.2917!)
        Me.havleh.Name = "havleh"
        Me.havleh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.havleh.SizeF = New System.Drawing.SizeF(267.0!, 33.0!)
        Me.havleh.Text = "havleh"
        Me.havleh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'date_horoof
        '
        Me.date_horoof.CanGrow = False
        Me.date_horoof.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.date_behoroof")})
        Me.date_horoof.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.date_horoof.LocationFloat = New DevExpress.Utils.PointFloat(309.0!, 208.0!)
        Me.date_horoof.Name = "date_horoof"
        Me.date_horoof.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.date_horoof.SizeF = New System.Drawing.SizeF(433.0!, 33.0!)
        Me.date_horoof.Text = "[date_behoroof]"
        Me.date_horoof.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'poshtnevisi
        '
        Me.poshtnevisi.CanGrow = False
        Me.poshtnevisi.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.qalam_text")})
        Me.poshtnevisi.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.poshtnevisi.LocationFloat = New DevExpress.Utils.PointFloat(499.0!, 484.375!)
        Me.poshtnevisi.Name = "poshtnevisi"
        Me.poshtnevisi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.poshtnevisi.SizeF = New System.Drawing.SizeF(242.0!, 42.0!)
        Me.poshtnevisi.Text = "poshtnevisi"
        Me.poshtnevisi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'perferaj
        '
        Me.perferaj.BackColor = System.Drawing.Color.Transparent
        Me.perferaj.CanGrow = False
        Me.perferaj.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.perferaj_text", "{0:'##' #,# 'RLS'}")})
        Me.perferaj.Font = New System.Drawing.Font("B Traffic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.perferaj.ForeColor = System.Drawing.Color.Black
        Me.perferaj.LocationFloat = New DevExpress.Utils.PointFloat(527.9999!, 137.5!)
        Me.perferaj.Name = "perferaj"
        Me.perferaj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.perferaj.SizeF = New System.Drawing.SizeF(214.0!, 58.0!)
        XrSummary1.FormatString = "{0:'##' #,# 'RLS'}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Max
        Me.perferaj.Summary = XrSummary1
        Me.perferaj.Text = "perferaj"
        Me.perferaj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'mablaq_horoof
        '
        Me.mablaq_horoof.CanGrow = False
        Me.mablaq_horoof.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "info_print.mablaq_rial_horoof")})
        Me.mablaq_horoof.Font = New System.Drawing.Font("B Traffic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.mablaq_horoof.LocationFloat = New DevExpress.Utils.PointFloat(316.0!, 34.0!)
        Me.mablaq_horoof.Name = "mablaq_horoof"
        Me.mablaq_horoof.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.mablaq_horoof.Scripts.OnPreviewMouseDown = "mablaq_horoof_PreviewMouseDown"
        Me.mablaq_horoof.SizeF = New System.Drawing.SizeF(426.0!, 33.0!)
        Me.mablaq_horoof.Text = "mablaq_horoof"
        Me.mablaq_horoof.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 44.41666!)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PictureBox1.SizeF = New System.Drawing.SizeF(179.5!, 111.0833!)
        Me.PictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'Cyvoro3
        '
        Me.Cyvoro3.DataSetName = "cyvoro3"
        Me.Cyvoro3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageFooter
        '
        Me.PageFooter.HeightF = 30.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.HeightF = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Info_printTableAdapter1
        '
        Me.Info_printTableAdapter1.ClearBeforeFill = True
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 0.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'cheque_print2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.PageHeader, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataAdapter = Me.Info_printTableAdapter1
        Me.DataMember = "info_print"
        Me.DataSource = Me.Cyvoro3
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 100)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.ScriptsSource = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub mablaq_horoof_PreviewMouseDown(ByVal sender As Object, ByVal e " & _
            "As DevExpress.XtraReports.UI.PreviewMouseEventArgs)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.Style1})
        Me.Version = "10.1"
        CType(Me.Watermark, DevExpress.XtraPrinting.Drawing.PageWatermark).ShowBehind = False
        CType(Me.Cyvoro3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' At 828 units the band fits only once per A4 page: 1169 minus the 100 bottom margin and the
    ''' 30 footer leaves 1039, and two bands would need 1656.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' The custom format wraps the grouped price in literal markers, so 1500000 prints as "#/
    ''' 1,500,000 //#" when the group separator is a comma; the text must fit the 175-unit box.
    ''' </summary>
    Friend WithEvents mablaq_adad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents mablaq_horoof As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Uses the same marker style as mablaq_adad but with an RLS suffix, so 2500 prints as "##
    ''' 2,500 RLS"; its 11.25 font is larger than the 9 used by the other labels.
    ''' </summary>
    Friend WithEvents perferaj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents poshtnevisi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents date_horoof As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents havleh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents darvagh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Style1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents mablaq_toman As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    ''' <summary>
    ''' Labels bind with a Nothing data source and paths like info_print.price, which resolve
    ''' against this dataset through the report's DataSource and DataMember.
    ''' </summary>
    Friend WithEvents Cyvoro3 As zaltatra.cyvoro3
    ''' <summary>
    ''' This is the report's DataAdapter. ClearBeforeFill replaces earlier rows on each fill instead
    ''' of appending.
    ''' </summary>
    Friend WithEvents Info_printTableAdapter1 As zaltatra.cyvoro3TableAdapters.info_printTableAdapter
    Friend WithEvents date_adad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents desc_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents account_num_lbl As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents user_pic As DevExpress.XtraReports.UI.XRPictureBox
End Class
