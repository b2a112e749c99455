' Stand-in for Dundas Chart for Windows Forms (Dundas.Charting.WinControl), which can't be had: a plain chart control
' with the chart areas, legends, series and titles chart_rep sets up. DataBind reads each series' points from DataSource
' (ValueMemberX / ValueMembersY); the control draws the titles, the series names, the axis titles and a column per point
' with its value; Printing gives a PrintDocument that draws the chart, and its preview. The Dundas command toolbar
' (UI.Toolbar, SetCommand/CommandUI) is not drawn: its settings are kept and the commands are not bound.
' (Mono's System.Windows.Forms.DataVisualization can't be handed on to: its collections' Add, DataBind and Printing
' throw NotImplementedException.)

Namespace Dundas.Charting.WinControl

    Public Enum GradientType
        None
        LeftRight
        TopBottom
        Center
        DiagonalLeft
        DiagonalRight
        HorizontalCenter
        VerticalCenter
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum LightStyle
        None
        Simplistic
        Realistic
    End Enum

    Public Enum LegendDocking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum BorderSkinStyle
        None
        Emboss
        Raised
        Sunken
        FrameThin1
        FrameThin2
        FrameThin3
        FrameThin4
        FrameThin5
        FrameThin6
        FrameTitle1
        FrameTitle2
        FrameTitle3
        FrameTitle4
        FrameTitle5
        FrameTitle6
        FrameTitle7
        FrameTitle8
    End Enum

    Public Enum ChartColorPalette
        None
        Bright
        Grayscale
        Excel
        Light
        Pastel
        EarthTones
        SemiTransparent
        Berry
        Chocolate
        Fire
        SeaGreen
        BrightPastel
    End Enum

    ' The Dundas commands (zoom, 3D, print, ...) by number; chart_rep names them by number only.
    Public Enum ChartCommandType
        None = 0
    End Enum

    Public Class CommandUI
        Public ReadOnly Property CommandName As String
        Public ReadOnly Property Checked As Boolean
        Public ReadOnly Property Enabled As Boolean
        Public ReadOnly Property Visible As Boolean
        Public ReadOnly Property Text As String

        Public Sub New(ByVal commandName As String, ByVal checked As Boolean, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal text As String)
            Me.CommandName = commandName
            Me.Checked = checked
            Me.Enabled = enabled
            Me.Visible = visible
            Me.Text = text
        End Sub
    End Class

    Public Class BorderSkinAttributes
        Public Property FrameBackColor As Color = Color.Gray
        Public Property FrameBackGradientEndColor As Color = Color.Gray
        Public Property PageColor As Color = Color.White
        Public Property SkinStyle As BorderSkinStyle = BorderSkinStyle.None
    End Class

    Public Class ChartToolbar
        Public ReadOnly Property BorderSkin As New BorderSkinAttributes
    End Class

    Public Class ChartUI
        Public ReadOnly Property Toolbar As New ChartToolbar
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
        Public Property LineStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class TickMark
        Public Property Size As Single = 1
    End Class

    Public Class Axis
        Public Property LabelsAutoFit As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorTickMark As New TickMark
        Public Property TitleFont As Font
        Public Property Title As String = ""
    End Class

    Public Class ChartArea3DStyle
        Public Property Light As LightStyle = LightStyle.Simplistic
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY2 As New Axis
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property AutoFitText As Boolean = True
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Transparent
        Public Property Docking As LegendDocking = LegendDocking.Right
        Public Property DockToChartArea As String = ""
        Public Property Font As Font
        Public Property TitleFont As Font
    End Class

    Public Class SmartLabelsStyle
        Public Property Enabled As Boolean
    End Class

    Friend Class DataPoint
        Public ReadOnly Property XLabel As String
        Public ReadOnly Property YValue As Double

        Friend Sub New(ByVal x As String, ByVal y As Double)
            XLabel = x
            YValue = y
        End Sub
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property BackGradientEndColor As Color = Color.Empty
        Public Property BackGradientType As GradientType = GradientType.None
        Public Property BorderColor As Color = Color.Black
        ' Dundas's "Name=Value, ..." attributes (LabelStyle=Top ...).
        Public Property CustomAttributes As String = ""
        Public Property Font As Font
        Public Property PaletteCustomColors As Color() = New Color() {}
        Public Property ShadowOffset As Integer
        Public Property ShowLabelAsValue As Boolean
        Public ReadOnly Property SmartLabels As New SmartLabelsStyle
        Public Property ValueMembersY As String = ""
        Public Property ValueMemberX As String = ""
        Public Property LabelFormat As String = ""
        ' The points DataBind read.
        Friend ReadOnly Property Points As New List(Of DataPoint)
    End Class

    Public Class Title
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Font As Font
    End Class

    ' The chart's printing: a PrintDocument that draws the chart on the page, and its preview.
    Public Class ChartPrinting
        Private ReadOnly chart As Chart
        Public ReadOnly Property PrintDocument As New PrintDocument

        Friend Sub New(ByVal chart As Chart)
            Me.chart = chart
            AddHandler PrintDocument.PrintPage, AddressOf print_page
        End Sub

        Private Sub print_page(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            Dim m As Rectangle = e.MarginBounds
            Dim w As Integer = Math.Max(1, chart.Width)
            Dim h As Integer = Math.Max(1, chart.Height)
            Dim scale As Single = Math.Min(CSng(m.Width / w), CSng(m.Height / h))
            Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
            e.Graphics.TranslateTransform(m.Left, m.Top)
            e.Graphics.ScaleTransform(scale, scale)
            chart.Draw(e.Graphics, New Rectangle(0, 0, w, h))
            e.Graphics.Restore(state)
        End Sub

        Public Sub PrintPreview()
            Using dlg As New PrintPreviewDialog
                dlg.Document = PrintDocument
                dlg.ShowDialog()
            End Using
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly commands As New Dictionary(Of Control, CommandUI)

        Public Property BackGradientEndColor As Color = Color.White
        Public Property BackGradientType As GradientType = GradientType.None
        Public Property BorderLineColor As Color = Color.Gray
        Public ReadOnly Property BorderSkin As New BorderSkinAttributes
        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)
        Public ReadOnly Property Titles As New List(Of Title)
        ' The chart's annotations (the program only clears them).
        Public ReadOnly Property Annotations As New List(Of Object)
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        Public ReadOnly Property UI As New ChartUI
        Public ReadOnly Property Printing As ChartPrinting
        Public Property DataSource As Object

        Public Sub New()
            Printing = New ChartPrinting(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ' Binds a control to a Dundas toolbar command: kept, not carried out (no toolbar is drawn).
        Public Sub SetCommand(ByVal control As Control, ByVal command As CommandUI)
            commands(control) = command
        End Sub

        ' Reads the points of each series from DataSource (a DataTable or DataView): x from ValueMemberX, y from
        ' ValueMembersY.
        Public Sub DataBind()
            Dim view As DataView = Nothing
            If TypeOf DataSource Is DataTable Then view = DirectCast(DataSource, DataTable).DefaultView
            If TypeOf DataSource Is DataView Then view = DirectCast(DataSource, DataView)
            For Each s As Series In Series
                s.Points.Clear()
                If view Is Nothing OrElse s.ValueMembersY = "" Then Continue For
                For Each r As DataRowView In view
                    Dim x As String = If(s.ValueMemberX = "", (s.Points.Count + 1).ToString(), r(s.ValueMemberX).ToString())
                    Dim y As Object = r(s.ValueMembersY)
                    s.Points.Add(New DataPoint(x, If(IsDBNull(y), 0.0, Convert.ToDouble(y))))
                Next
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        ' Draws the titles, the series names, the axis titles and a column per point of each series with its value as a
        ' label (formatted by LabelFormat).
        Friend Sub Draw(ByVal g As Graphics, ByVal area As Rectangle)
            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, area)
            End Using
            Using border As New Pen(BorderLineColor)
                g.DrawRectangle(border, area.Left, area.Top, area.Width - 1, area.Height - 1)
            End Using
            Dim center As New StringFormat With {.Alignment = StringAlignment.Center}
            Dim top As Single = area.Top + 4
            For Each t As Title In Titles
                Dim f As Font = If(t.Font, Font)
                If t.Text = "" Then Continue For
                g.DrawString(t.Text, f, Brushes.Black, New RectangleF(area.Left, top, area.Width, f.GetHeight(g) + 2), center)
                top += f.GetHeight(g) + 2
            Next
            Dim colors As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod}
            If Legends.Count > 0 AndAlso Series.Count > 0 Then
                Dim names As New List(Of String)
                For Each s As Series In Series
                    names.Add(s.Name)
                Next
                Dim lf As Font = If(Legends(0).Font, Font)
                g.DrawString(String.Join("  ", names.ToArray()), lf, New SolidBrush(colors(0)), New RectangleF(area.Left, top, area.Width, lf.GetHeight(g) + 2), center)
                top += lf.GetHeight(g) + 2
            End If
            Dim n As Integer = 0
            Dim max As Double = 0
            For Each s As Series In Series
                n = Math.Max(n, s.Points.Count)
                For Each p As DataPoint In s.Points
                    max = Math.Max(max, Math.Abs(p.YValue))
                Next
            Next
            Dim lh As Single = Font.GetHeight(g)
            Dim plot As New RectangleF(area.Left + 40, top + lh + 4, area.Width - 60, area.Bottom - top - lh * 4 - 12)
            If n = 0 OrElse plot.Width <= 0 OrElse plot.Height <= 0 Then Exit Sub
            g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom)
            Dim slot As Single = plot.Width / n
            Dim w As Single = slot * 0.8F / Series.Count
            For i As Integer = 0 To Series.Count - 1
                Dim s As Series = Series(i)
                Dim f As Font = If(s.Font, Font)
                For k As Integer = 0 To s.Points.Count - 1
                    Dim p As DataPoint = s.Points(k)
                    Dim h As Single = If(max = 0, 0, CSng(Math.Abs(p.YValue) / max * (plot.Height - f.GetHeight(g))))
                    Dim bar As New RectangleF(plot.Left + k * slot + slot * 0.1F + i * w, plot.Bottom - h, w, h)
                    Using b As New SolidBrush(colors(i Mod colors.Length))
                        g.FillRectangle(b, bar)
                    End Using
                    If s.ShowLabelAsValue Then
                        Dim label As String = If(s.LabelFormat <> "", p.YValue.ToString(s.LabelFormat), p.YValue.ToString())
                        g.DrawString(label, f, Brushes.Black, New RectangleF(bar.Left - slot / 2, bar.Top - f.GetHeight(g), bar.Width + slot, f.GetHeight(g)), center)
                    End If
                    If i = 0 Then g.DrawString(p.XLabel, Font, Brushes.Black, New RectangleF(plot.Left + k * slot, plot.Bottom + 2, slot, lh * 2), center)
                Next
            Next
            If ChartAreas.Count > 0 Then
                Dim ax As Axis = ChartAreas(0).AxisX
                If ax.Title <> "" Then g.DrawString(ax.Title, If(ax.TitleFont, Font), Brushes.Black, New RectangleF(plot.Left, plot.Bottom + lh * 2 + 2, plot.Width, lh + 4), center)
                Dim ay As Axis = ChartAreas(0).AxisY
                If ay.Title <> "" Then g.DrawString(ay.Title, If(ay.TitleFont, Font), Brushes.Black, area.Left + 4, top)
            End If
        End Sub
    End Class
End Namespace
