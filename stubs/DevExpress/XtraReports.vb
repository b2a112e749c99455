' Stand-in for DevExpress XtraReports (DevExpress.XtraReports.UI, .UserDesigner, ScriptLanguage), which can't be had:
' a plain renderer. An XtraReport holds bands of XRLabel/XRPictureBox controls; its data (DataSource/DataMember) binds
' labels through XRBinding ("Text", Nothing, "table.column", format). CreateDocument makes the document (the texts and,
' per data row, the bound values); Print, PrintDialog, ShowPreviewDialog and ShowDesigner show it in one plain window.
' LoadLayout takes a .repx path: a missing file is no error, and the layout in it is not read.

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp = 0
        VisualBasic = 1
        JScript = 2
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UserDesigner
    Public Enum DesignDockPanelType
        None = 0
        FieldList = 1
        PropertyGrid = 2
        ReportExplorer = 4
        ToolBox = 8
        GroupAndSort = 16
        ErrorList = 32
        All = 63
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI

    Public Enum SummaryFunc
        Avg
        Count
        Sum
        RunningSum
        Percentage
        Max
        Min
    End Enum

    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
        BeforeBandExceptFirstEntry
        AfterBandExceptLastEntry
    End Enum

    Public Class XRSummary
        Public Property FormatString As String = ""
        Public Property Func As SummaryFunc = SummaryFunc.Sum
    End Class

    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = If(dataMember, "")
            Me.FormatString = If(formatString, "")
        End Sub

        ' The value's text as the format string ("{0:...}") gives it.
        Friend Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString = "" Then Return value.ToString()
            Return String.Format(FormatString, value)
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub AddRange(ByVal bindings As XRBinding())
            MyBase.AddRange(bindings)
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal propertyName As String) As XRBinding
            Get
                Return Find(Function(b) b.PropertyName = propertyName)
            End Get
        End Property
    End Class

    Public Class StyleUsing
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRControlScripts
        Public Property OnPreviewMouseDown As String = ""
    End Class

    ' A control of a report band: a name, a text (possibly bound), a place and a look.
    Public Class XRControl
        Inherits Component

        Private _location As PointF
        Private _size As SizeF = New SizeF(100, 25)

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public Property CanGrow As Boolean = True
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property ParentStyleUsing As New StyleUsing
        Public ReadOnly Property StylePriority As New StyleUsing
        Public ReadOnly Property Scripts As New XRControlScripts

        Public Property LocationFloat As DevExpress.Utils.PointFloat
            Get
                Return New DevExpress.Utils.PointFloat(_location.X, _location.Y)
            End Get
            Set(ByVal v As DevExpress.Utils.PointFloat)
                _location = New PointF(v.X, v.Y)
            End Set
        End Property

        Public Property Location As Point
            Get
                Return Point.Round(_location)
            End Get
            Set(ByVal v As Point)
                _location = v
            End Set
        End Property

        Public Property SizeF As SizeF
            Get
                Return _size
            End Get
            Set(ByVal v As SizeF)
                _size = v
            End Set
        End Property

        Public Property Size As Size
            Get
                Return Size.Round(_size)
            End Get
            Set(ByVal v As Size)
                _size = v
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal v As Integer)
                _size.Height = v
            End Set
        End Property
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Angle As Single
        Public Property Summary As New XRSummary
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)

        Public Overloads Sub AddRange(ByVal controls As XRControl())
            MyBase.AddRange(controls)
        End Sub
    End Class

    Public Class XRControlStyle
        Inherits Component
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public Property Borders As BorderSide = BorderSide.None
        Public Property BorderWidth As Single = 1
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class XRControlStyleSheet
        Inherits List(Of XRControlStyle)

        Public Overloads Sub AddRange(ByVal styles As XRControlStyle())
            MyBase.AddRange(styles)
        End Sub
    End Class

    Public MustInherit Class Band
        Inherits XRControl
        Public ReadOnly Property Controls As New XRControlCollection
        Public Property PageBreak As PageBreak = PageBreak.None

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(ByVal v As Single)
                SizeF = New SizeF(SizeF.Width, v)
            End Set
        End Property
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits List(Of Band)

        Public Overloads Sub AddRange(ByVal bands As Band())
            MyBase.AddRange(bands)
        End Sub
    End Class

    ' The document CreateDocument makes: one page per data row (at least one).
    Public Class PageList
        Private ReadOnly report As XtraReport

        Friend Sub New(ByVal report As XtraReport)
            Me.report = report
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return report.page_count
            End Get
        End Property
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Friend page_count As Integer

        Public Property Name As String = ""
        Public ReadOnly Property Bands As New BandCollection
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet
        Public Property Margins As New Printing.Margins(100, 100, 100, 100)
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property PaperKind As Printing.PaperKind = Printing.PaperKind.Letter
        Public Property ScriptLanguage As ScriptLanguage = ScriptLanguage.CSharp
        Public Property ScriptsSource As String = ""
        Public Property Version As String = ""
        Public Property DataAdapter As Object
        Public Property DataMember As String = ""
        Public Property DataSource As Object
        Public Property Watermark As New DevExpress.XtraPrinting.Drawing.PageWatermark
        Public ReadOnly Property PrintingSystem As New PrintingSystem
        Public ReadOnly Property Pages As PageList
        ' The .repx file last given to LoadLayout (its layout is not read).
        Public ReadOnly Property LayoutFile As String = ""

        Public Sub New()
            Pages = New PageList(Me)
            PrintingSystem.Report = Me
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub LoadLayout(ByVal fileName As String)
            _LayoutFile = fileName
        End Sub

        ' Every control of every band, in band order.
        Friend Function AllControls() As List(Of XRControl)
            Dim l As New List(Of XRControl)
            For Each b As Band In Bands
                l.AddRange(b.Controls)
            Next
            Return l
        End Function

        ' The table a data member ("table" or "table.column") names in DataSource; with none, DataMember's table.
        Friend Function DataTableOf(ByVal member As String) As DataTable
            Dim table_name As String = If(member, "")
            If table_name.Contains(".") Then table_name = table_name.Substring(0, table_name.IndexOf("."c))
            If table_name = "" Then table_name = DataMember
            If TypeOf DataSource Is DataTable Then Return DirectCast(DataSource, DataTable)
            If TypeOf DataSource Is DataView Then Return DirectCast(DataSource, DataView).ToTable()
            If TypeOf DataSource Is BindingSource Then
                Dim bs As BindingSource = DirectCast(DataSource, BindingSource)
                If TypeOf bs.List Is DataView Then Return DirectCast(bs.List, DataView).Table
            End If
            If TypeOf DataSource Is DataSet Then
                Dim ds As DataSet = DirectCast(DataSource, DataSet)
                If table_name <> "" AndAlso ds.Tables.Contains(table_name) Then Return ds.Tables(table_name)
                If ds.Tables.Count = 1 Then Return ds.Tables(0)
            End If
            Return Nothing
        End Function

        Private Shared Function ColumnOf(ByVal member As String) As String
            If member.Contains(".") Then Return member.Substring(member.LastIndexOf("."c) + 1)
            Return member
        End Function

        ' The texts of the visible controls (a bound label shows "[table.column]": its values are in the rows).
        Friend Function Texts() As List(Of KeyValuePair(Of String, String))
            Dim l As New List(Of KeyValuePair(Of String, String))
            For Each c As XRControl In AllControls()
                If Not c.Visible Then Continue For
                Dim b As XRBinding = c.DataBindings("Text")
                If b IsNot Nothing Then
                    l.Add(New KeyValuePair(Of String, String)(c.Name, "[" & b.DataMember & "]"))
                ElseIf TypeOf c Is XRPictureBox Then
                    l.Add(New KeyValuePair(Of String, String)(c.Name, If(DirectCast(c, XRPictureBox).Image Is Nothing, "", "(تصویر)")))
                Else
                    l.Add(New KeyValuePair(Of String, String)(c.Name, c.Text))
                End If
            Next
            Return l
        End Function

        ' One row per data row, a column per visible bound control, holding its formatted value.
        Friend Function Rows() As DataTable
            Dim bound As New List(Of XRControl)
            For Each c As XRControl In AllControls()
                If c.Visible AndAlso c.DataBindings("Text") IsNot Nothing Then bound.Add(c)
            Next
            If bound.Count = 0 Then Return Nothing
            Dim t As New DataTable("rows")
            For Each c As XRControl In bound
                If Not t.Columns.Contains(c.Name) Then t.Columns.Add(c.Name, GetType(String))
            Next
            Dim src As DataTable = DataTableOf(bound(0).DataBindings("Text").DataMember)
            If src Is Nothing Then Return t
            For Each r As DataRow In src.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                Dim nr As DataRow = t.NewRow()
                For Each c As XRControl In bound
                    Dim b As XRBinding = c.DataBindings("Text")
                    Dim col As String = ColumnOf(b.DataMember)
                    If r.Table.Columns.Contains(col) Then nr(c.Name) = b.Format(r(col))
                Next
                t.Rows.Add(nr)
            Next
            Return t
        End Function

        Public Sub CreateDocument()
            Dim r As DataTable = Rows()
            page_count = If(r Is Nothing OrElse r.Rows.Count = 0, 1, r.Rows.Count)
        End Sub

        Private Function Present(ByVal how As String) As DialogResult
            CreateDocument()
            Dim title As String = If(Name <> "", Name, GetType(XtraReport).Name)
            If Me.GetType() IsNot GetType(XtraReport) Then title = Me.GetType().Name
            Return stubs_render.report_window.Present(title & " - " & how, Texts(), Rows())
        End Function

        Public Sub ShowPreviewDialog()
            Present("پیش نمایش")
        End Sub

        Public Sub Print()
            Present("چاپ")
        End Sub

        Public Function PrintDialog() As DialogResult
            Return Present("چاپ")
        End Function

        Public Sub ShowDesigner(ByVal lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel, ByVal hiddenPanels As DevExpress.XtraReports.UserDesigner.DesignDockPanelType)
            Present("طراحی")
        End Sub
    End Class
End Namespace
