' Stand-in for DevExpress.Utils (PointFloat, HorzAlignment, ImageCollectionStreamer, AppearanceObject), which can't be
' had. An AppearanceObject passes the font and colours set on it to the control it belongs to.
Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Structure PointFloat
        Public X As Single
        Public Y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    ' The image list of a bar manager, as its designer stores it in resources.
    <Serializable()> _
    Public Class ImageCollectionStreamer
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class AppearanceObject
        Private ReadOnly owner As System.Windows.Forms.Control
        Private _font As Font
        Private _fore As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions

        Friend Sub New(ByVal owner As System.Windows.Forms.Control)
            Me.owner = owner
        End Sub

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(ByVal v As Font)
                _font = v
                If owner IsNot Nothing AndAlso v IsNot Nothing Then owner.Font = v
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(ByVal v As Color)
                _fore = v
                If owner IsNot Nothing Then owner.ForeColor = v
            End Set
        End Property
    End Class
End Namespace
