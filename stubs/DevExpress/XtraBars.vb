' Stand-in for DevExpress XtraBars (DevExpress.XtraBars, .Ribbon), which can't be had: the bar manager, bars, bar items
' and dock controls that preview_form's designer sets up. The items are inert components holding what is set on them;
' the dock controls are empty docked controls; no bar is drawn.

Namespace DevExpress.XtraBars

    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum

    ''' <summary>
    ''' This class only stores values and raises no ItemClick or other event, unlike DevExpress,
    ''' whose bar items raise ItemClick when they are clicked.
    ''' </summary>
    Public Class BarItem
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public Property Hint As String = ""
        Public Property Id As Integer
        Public Property ImageIndex As Integer = -1
        Public Property GroupIndex As Integer
        Public Property Visibility As BarItemVisibility = BarItemVisibility.Always
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property ButtonStyle As BarButtonStyle = BarButtonStyle.Default
        Public Property ActAsDropDown As Boolean
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Public Property Checked As Boolean
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        Public Property Width As Integer
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer
    End Class

    Public Class BarToolbarsListItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)

        Public Overloads Sub AddRange(ByVal links As LinkPersistInfo())
            MyBase.AddRange(links)
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Public ReadOnly Property OptionsBar As New BarOptions
    End Class

    ' Where bars dock on a form: an empty docked control.
    Public Class BarDockControl
        Inherits System.Windows.Forms.Control
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property Form As System.Windows.Forms.Control
        Public Property ImageStream As DevExpress.Utils.ImageCollectionStreamer
        Public Property MaxItemId As Integer
        Public Property StatusBar As Bar

        ''' <summary>
        ''' BeginInit and EndInit do nothing, so the bars and items held here are never shown on
        ''' Form, unlike DevExpress, whose BarManager builds its toolbars on the form.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageCategory
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
    End Class
End Namespace
