' Stand-in for DevExpress XtraEditors (DevExpress.XtraEditors, .Controls, .Mask, .Repository), which can't be had:
' each editor is the nearest WinForms control (TextEdit ~ TextBox, SpinEdit ~ NumericUpDown, SimpleButton ~ Button,
' PanelControl ~ Panel, GroupControl ~ GroupBox, PopupContainerControl ~ a hidden Panel, PopupContainerEdit ~ a button
' that shows and hides its PopupControl) with the Properties, EditValue and events the program uses.

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Ellipsis
        Delete
        Undo
        Redo
        Combo
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        DropDown
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageAlignment As DevExpress.Utils.HorzAlignment = DevExpress.Utils.HorzAlignment.Center
        Public Property Image As Image

        Public Sub New()
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageAlignment As DevExpress.Utils.HorzAlignment, ByVal image As Image)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.IsLeft = isLeft
            Me.ImageAlignment = imageAlignment
            Me.Image = image
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

    ''' <summary>
    ''' This class carries only the direction, and SpinEdit raises Spin after the value has moved.
    ''' DevExpress's SpinEventArgs also has Handled, and DevExpress raises Spin before the step, so
    ''' a handler can cancel it.
    ''' </summary>
    Public Class SpinEventArgs
        Inherits EventArgs
        Public ReadOnly Property IsSpinUp As Boolean

        Public Sub New(ByVal isSpinUp As Boolean)
            Me.IsSpinUp = isSpinUp
        End Sub
    End Class

    Public Delegate Sub SpinEventHandler(ByVal sender As Object, ByVal e As SpinEventArgs)
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType = MaskType.None
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ' The settings of an editor (its .Properties); ISupportInitialize as the designers cast it.
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject

        Public Sub New()
            Appearance = New DevExpress.Utils.AppearanceObject(Nothing)
        End Sub

        Friend Sub New(ByVal owner As System.Windows.Forms.Control)
            Appearance = New DevExpress.Utils.AppearanceObject(owner)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem
        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection

        Public Sub New()
        End Sub

        Friend Sub New(ByVal owner As System.Windows.Forms.Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        ''' <summary>
        ''' The mask is only stored and nothing checks the text against it, so any text is accepted,
        ''' unlike DevExpress, whose TextEdit applies EditMask as the user types.
        ''' </summary>
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties

        Friend Sub New(ByVal owner As System.Windows.Forms.Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Friend Sub New(ByVal owner As System.Windows.Forms.Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public Property AutoComplete As Boolean = True
        Public Property DropDownRows As Integer = 7
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemButtonEdit
        Public Property CloseOnLostFocus As Boolean = True
        Public Property PopupControl As DevExpress.XtraEditors.PopupContainerControl

        Friend Sub New(ByVal owner As System.Windows.Forms.Control)
            MyBase.New(owner)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits TextBox

        Public ReadOnly Property Properties As Repository.RepositoryItemTextEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New Repository.RepositoryItemTextEdit(Me)
        End Sub

        ''' <summary>
        ''' The getter returns Text, so a value set here comes back as a string, and a null or
        ''' DBNull comes back as an empty string; DevExpress keeps the object that was set.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal v As Object)
                Text = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ' A NumericUpDown without limits (as SpinEdit's defaults) that raises Spin when its buttons or arrow keys move it
    ' (after the value has moved, so a handler reads the new value).
    Public Class SpinEdit
        Inherits NumericUpDown

        Public ReadOnly Property Properties As Repository.RepositoryItemSpinEdit

        Public Event Spin As DevExpress.XtraEditors.Controls.SpinEventHandler

        Public Sub New()
            Properties = New Repository.RepositoryItemSpinEdit(Me)
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal v As Object)
                Value = If(v Is Nothing OrElse IsDBNull(v), 0D, Convert.ToDecimal(v))
            End Set
        End Property

        Public Overrides Sub UpButton()
            MyBase.UpButton()
            RaiseEvent Spin(Me, New DevExpress.XtraEditors.Controls.SpinEventArgs(True))
        End Sub

        Public Overrides Sub DownButton()
            MyBase.DownButton()
            RaiseEvent Spin(Me, New DevExpress.XtraEditors.Controls.SpinEventArgs(False))
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject

        Public Sub New()
            Appearance = New DevExpress.Utils.AppearanceObject(Me)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _border As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        ''' <summary>
        ''' Every style but NoBorder is drawn as the same single-line border, while DevExpress draws
        ''' each style differently.
        ''' </summary>
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _border
            End Get
            Set(ByVal v As DevExpress.XtraEditors.Controls.BorderStyles)
                _border = v
                MyBase.BorderStyle = If(v = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private _caption As String = ""
        Private _show_caption As Boolean = True

        Public Property ShowCaption As Boolean
            Get
                Return _show_caption
            End Get
            Set(ByVal v As Boolean)
                _show_caption = v
                MyBase.Text = If(v, _caption, "")
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return _caption
            End Get
            Set(ByVal v As String)
                _caption = v
                MyBase.Text = If(_show_caption, v, "")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The panel a PopupContainerEdit drops down: hidden until then.
    Public Class PopupContainerControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            Visible = False
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Visible = False
        End Sub
    End Class

    ' A button captioned with EditValue; a click shows its PopupControl below it (in the same form) or hides it again.
    Public Class PopupContainerEdit
        Inherits Button

        Private ReadOnly tip As New ToolTip
        Private _tooltip As String = ""

        Public ReadOnly Property Properties As Repository.RepositoryItemPopupContainerEdit

        Public Sub New()
            Properties = New Repository.RepositoryItemPopupContainerEdit(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal v As Object)
                Text = If(v Is Nothing, "", v.ToString())
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _tooltip
            End Get
            Set(ByVal v As String)
                _tooltip = v
                tip.SetToolTip(Me, v)
            End Set
        End Property

        ''' <summary>
        ''' The panel opens in the same form under the button and stays open until the next click.
        ''' Properties.CloseOnLostFocus is never read, unlike DevExpress, which shows the panel in a
        ''' popup window that by default closes when it loses focus.
        ''' </summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Dim p As PopupContainerControl = Properties.PopupControl
            If p Is Nothing Then Exit Sub
            If p.Visible Then
                p.Visible = False
                Exit Sub
            End If
            If p.Parent IsNot Nothing AndAlso Parent IsNot Nothing Then
                Dim at As Point = p.Parent.PointToClient(Parent.PointToScreen(New Point(Left, Bottom)))
                p.Location = at
            End If
            p.Visible = True
            p.BringToFront()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
