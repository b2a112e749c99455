' Stand-in for DevExpress LookAndFeel (DefaultLookAndFeel, UserLookAndFeel), which can't be had: components that keep
' the skin name they are given (the stand-in controls draw as plain WinForms controls).

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public ReadOnly Property Owner As Object

        Public Sub New(ByVal owner As Object)
            Me.Owner = owner
        End Sub
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Nothing)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
