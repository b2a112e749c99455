' Stand-in for ComponentOne's C1.Win.C1Input.C1TextBox (can't be had): a TextBox with a bindable Value of DataType,
' shown through DisplayFormat (EditFormat while it has the focus), NullText for a null Value, and ValueChanged.
' Also FormatInfo and the enums FormatTypeEnum, FormatInfoInheritFlags, ValueChangedBehaviorEnum that the designers set.

Namespace C1.Win.C1Input

    Public Enum FormatTypeEnum
        DefaultFormat = 0
        UseEvent = 1
        CustomFormat = 2
        GeneralNumber = 3
        Currency = 4
        FixedPoint = 5
        StandardNumber = 6
        Percent = 7
        [Integer] = 8
    End Enum

    <Flags()> _
    Public Enum FormatInfoInheritFlags
        None = 0
        FormatType = 1
        CustomFormat = 4
        NullText = 2
        EmptyAsNull = 8
        TrimStart = 16
        TrimEnd = 64
        CalendarType = 128
        All = 255
    End Enum

    Public Enum ValueChangedBehaviorEnum
        [Default] = 0
        FireOnAnyChange = 1
        OnAnyChange = 1
    End Enum

    ' Formatting settings of a C1TextBox (DisplayFormat, EditFormat).
    <TypeConverter(GetType(ExpandableObjectConverter))> _
    Public Class FormatInfo
        Public Property CustomFormat As String = ""
        Public Property Inherit As FormatInfoInheritFlags = FormatInfoInheritFlags.All

        Private ReadOnly owner As C1TextBox

        Friend Sub New(ByVal owner As C1TextBox)
            Me.owner = owner
        End Sub

        ' The text for a value: the control's NullText for a null value, else the value formatted by CustomFormat (or as
        ' is).
        Friend Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return owner.NullText
            If CustomFormat <> "" AndAlso TypeOf value Is IFormattable Then
                Return DirectCast(value, IFormattable).ToString(CustomFormat, CultureInfo.CurrentCulture)
            End If
            Return value.ToString()
        End Function
    End Class

    Public Class C1TextBox
        Inherits System.Windows.Forms.TextBox
        Implements ISupportInitialize

        Private _value As Object = DBNull.Value
        Private _data_type As Type = GetType(String)
        Private _null_text As String = ""
        Private showing As Boolean      ' the text is being set from the value
        Private edited As Boolean       ' the user changed the text since it was last shown

        Public Event ValueChanged As EventHandler

        Public Sub New()
            _display_format = New FormatInfo(Me)
            _edit_format = New FormatInfo(Me)
        End Sub

        Private ReadOnly _display_format As FormatInfo
        Private ReadOnly _edit_format As FormatInfo

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property DisplayFormat() As FormatInfo
            Get
                Return _display_format
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property EditFormat() As FormatInfo
            Get
                Return _edit_format
            End Get
        End Property

        Public Property FormatType As FormatTypeEnum = FormatTypeEnum.DefaultFormat
        Public Property DisableOnNoData As Boolean = True
        Public Property DisabledForeColor As Color = SystemColors.GrayText
        Public Property ValueChangedBehavior As ValueChangedBehaviorEnum = ValueChangedBehaviorEnum.Default

        Public Property NullText() As String
            Get
                Return _null_text
            End Get
            Set(ByVal v As String)
                _null_text = v
                ShowValue()
            End Set
        End Property

        ' The type Value is kept in (Double for amounts); text and other values are converted to it.
        Public Property DataType() As Type
            Get
                Return _data_type
            End Get
            Set(ByVal v As Type)
                _data_type = If(v, GetType(String))
            End Set
        End Property

        <Bindable(True)> _
        Public Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal v As Object)
                SetValue(ToDataType(v), True)
            End Set
        End Property

        Private Sub SetValue(ByVal v As Object, ByVal show As Boolean)
            Dim changed As Boolean = Not Object.Equals(_value, v)
            _value = v
            If show Then ShowValue()
            If changed Then OnValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        ' Converts a value (or the user's text) to DataType; empty text is a null value.
        Private Function ToDataType(ByVal v As Object) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If _data_type Is GetType(String) OrElse _data_type Is GetType(Object) Then Return v
            If TypeOf v Is String Then
                Dim s As String = DirectCast(v, String).Trim()
                If s = "" Then Return DBNull.Value
                If IsNumericType(_data_type) Then
                    Dim d As Double
                    If Not Double.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, d) AndAlso _
                       Not Double.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, d) Then
                        Throw New FormatException("'" & s & "' is not a number.")
                    End If
                    Return Convert.ChangeType(d, _data_type, CultureInfo.InvariantCulture)
                End If
            End If
            Return Convert.ChangeType(v, _data_type, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function IsNumericType(ByVal t As Type) As Boolean
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function

        ' Shows the value through EditFormat while focused, else through DisplayFormat.
        Private Sub ShowValue()
            ShowValue(Focused)
        End Sub

        Private Sub ShowValue(ByVal editing As Boolean)
            Dim fi As FormatInfo = If(editing, _edit_format, _display_format)
            showing = True
            Try
                MyBase.Text = fi.Format(_value)
            Finally
                showing = False
            End Try
            edited = False
        End Sub

        ' Takes the user's text into Value (a text that doesn't convert leaves Value as it was).
        Private Sub TakeText(ByVal show As Boolean)
            Dim v As Object
            Try
                v = ToDataType(MyBase.Text)
            Catch ex As Exception
                Return
            End Try
            SetValue(v, show)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If showing Then Exit Sub
            edited = True
            If ValueChangedBehavior = ValueChangedBehaviorEnum.FireOnAnyChange Then TakeText(False)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If Not edited Then ShowValue(True)
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            If edited Then TakeText(False)
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            If edited Then TakeText(False)
            ShowValue(False)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowValue()
        End Sub
    End Class
End Namespace
