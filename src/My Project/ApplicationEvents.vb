Namespace My

    Partial Friend Class MyApplication

        ' The licence check runs before anything else; the program ends when it fails.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim m As New master
            If Not m.hle(1) Then
                e.Cancel = True
                Return
            End If
            major.start_values()
        End Sub
    End Class
End Namespace
