' Stand-in for olampus_ns.master, the maker's licence helper library (can't be had).
' Its arguments stay scrambled: nothing here decodes them, and nothing here makes a check pass.
Namespace olampus_ns
    Public Class master
        Public Sub pro_yr(ByVal code As Double, ByVal step_no As Integer)
        End Sub

        Public Sub pro_yr_rev(ByVal data As String, ByVal code As String)
        End Sub

        Public Function date_from_string(ByVal s As String) As String
            Return s
        End Function

        Public Function string_splitter(ByVal s As String) As String()
            Return s.Split("@"c)
        End Function
    End Class
End Namespace
