' Stand-in for Stimulsoft Reports (Stimulsoft.Report: StiReport, StiConfig, the enums; .Components: StiText,
' StiSimpleText, StiImage; .Engine; .Design.StiReportDataSource), which can't be had: a plain renderer. Templates
' (.mrt) are not shipped: Load of a missing file is no error and no template is read. GetComponentByName gives the
' component of that name, made on first use (a StiImage for a name ending in "_img" or "_pic", else a StiText), so the
' texts and pictures the program sets are kept; Show and Design show them, with the registered data (RegData), in one
' plain modal window.

Namespace Stimulsoft.Report.Engine
    Public Enum StiEngineVersion
        EngineV1
        EngineV2
    End Enum
End Namespace

Namespace Stimulsoft.Report.Design
    Public Class StiReportDataSource
        Inherits Component
    End Class
End Namespace

Namespace Stimulsoft.Report.Components

    Public Enum StiImageRotation
        None
        Rotate90CW
        Rotate90CCW
        Rotate180
        FlipHorizontal
        FlipVertical
    End Enum

    Public Class StiComponent
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True

        ' What the report window shows for this component.
        Friend Overridable Function Shown() As String
            Return ""
        End Function
    End Class

    Public Class StiSimpleText
        Inherits StiComponent
        Public Property Text As String = ""

        Friend Overrides Function Shown() As String
            Return Text
        End Function
    End Class

    Public Class StiText
        Inherits StiSimpleText
        Public Property DelimiterComponent As Boolean
    End Class

    Public Class StiImageURLExpression
        Public Property Value As String = ""
    End Class

    Public Class StiImage
        Inherits StiComponent
        Public Property Image As Image
        Public ReadOnly Property ImageURL As New StiImageURLExpression
        Public Property File As String = ""
        Public Property DataColumn As String = ""
        Public Property ImageRotation As StiImageRotation = StiImageRotation.None

        Friend Overrides Function Shown() As String
            If Image IsNot Nothing Then Return "(تصویر)"
            If File <> "" Then Return File
            If ImageURL.Value <> "" Then Return ImageURL.Value
            If DataColumn <> "" Then Return "[" & DataColumn & "]"
            Return ""
        End Function
    End Class
End Namespace

Namespace Stimulsoft.Report

    Public Enum StiReportUnitType
        Centimeters
        HundredthsOfInch
        Inches
        Millimeters
    End Enum

    Public Enum StiReportLanguageType
        CSharp
        VB
    End Enum

    Public NotInheritable Class StiConfig
        Private Sub New()
        End Sub

        ' The designer's and viewer's language file (the plain window has its own Persian captions).
        Public Shared Property Localization As String = ""

        Public Shared Sub LoadLocalization(ByVal fileName As String)
            Localization = fileName
        End Sub
    End Class

    Public Class StiReport
        Inherits Component

        Private ReadOnly components As New List(Of Components.StiComponent)
        Private ReadOnly data As New List(Of DataTable)

        Public Property EngineVersion As Engine.StiEngineVersion = Engine.StiEngineVersion.EngineV2
        Public Property ReferencedAssemblies As String()
        Public Property ReportAlias As String = "Report"
        Public Property ReportName As String = "Report"
        Public Property ReportGuid As String = ""
        Public Property ReportSource As String
        Public Property ReportUnit As StiReportUnitType = StiReportUnitType.Centimeters
        Public Property ScriptLanguage As StiReportLanguageType = StiReportLanguageType.CSharp
        Public Property UseProgressInThread As Boolean
        ' The .mrt file last given to Load.
        Public ReadOnly Property ReportFile As String = ""

        ' Takes a template file: the components set before are dropped (the registered data stays).
        Public Sub Load(ByVal path As String)
            _ReportFile = path
            ReportName = IO.Path.GetFileNameWithoutExtension(path.Replace("\"c, "/"c))
            components.Clear()
        End Sub

        Public Sub RegData(ByVal dataSet As DataSet)
            For Each t As DataTable In dataSet.Tables
                RegData(t)
            Next
        End Sub

        Public Sub RegData(ByVal dataTable As DataTable)
            data.RemoveAll(Function(t) t.TableName = dataTable.TableName)
            data.Add(dataTable)
        End Sub

        Public Function GetComponentByName(ByVal componentName As String) As Components.StiComponent
            Dim c As Components.StiComponent = components.Find(Function(x) x.Name = componentName)
            If c Is Nothing Then
                Dim n As String = componentName.ToLowerInvariant()
                If n.EndsWith("_img") OrElse n.EndsWith("_pic") Then
                    c = New Components.StiImage
                Else
                    c = New Components.StiText
                End If
                c.Name = componentName
                components.Add(c)
            End If
            Return c
        End Function

        Private Function Texts() As List(Of KeyValuePair(Of String, String))
            Dim l As New List(Of KeyValuePair(Of String, String))
            For Each c As Components.StiComponent In components
                If c.Enabled Then l.Add(New KeyValuePair(Of String, String)(c.Name, c.Shown()))
            Next
            Return l
        End Function

        Public Sub Show()
            stubs_render.report_window.Present(ReportName, Texts(), data)
        End Sub

        ' Modal or not, the window is shown modally.
        Public Sub Show(ByVal dialogWindow As Boolean)
            Show()
        End Sub

        Public Sub Design()
            stubs_render.report_window.Present(ReportName & " - طراحی", Texts(), data)
        End Sub
    End Class
End Namespace
