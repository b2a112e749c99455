' Stand-in for TINYLib.Tiny, the driver of the TINY USB licence dongle (a device, not rebuilt here).
' It reports that no dongle is attached: every call leaves TinyErrCode at a non-zero code.
Namespace TINYLib
    Public Class Tiny
        Private Const NoDongle As Integer = 3
        Private err_code As Integer = NoDongle

        Public ReadOnly Property TinyErrCode() As Integer
            Get
                Return err_code
            End Get
        End Property

        Public Sub FirstTinyHID(ByVal password As String)
            err_code = NoDongle
        End Sub

        Public Function GetSpecialIDHID() As String
            err_code = NoDongle
            Return ""
        End Function

        Public Function GetSerialNumberHID() As String
            err_code = NoDongle
            Return ""
        End Function

        Public Function GetDataPartitionHID(ByVal start As Integer, ByVal length As Integer) As String
            err_code = NoDongle
            Return ""
        End Function

        Public Function GetCounterHID() As Integer
            err_code = NoDongle
            Return 0
        End Function

        Public Sub SetCounterHID(ByVal counter As Integer)
            err_code = NoDongle
        End Sub

        Public Sub DisconnectFromTinyHID()
        End Sub
    End Class
End Namespace
