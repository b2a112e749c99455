' Replacement for olampus_ns.public_objects of the maker's library (can't be had): only its shared soft_title, the key
' under which the program keeps its settings (vam_desk.vb reads olampus_ns.public_objects.soft_title).
Namespace olampus_ns.public_objects
    Public Module olampus_objects
        Public soft_title As String = "olampus"
    End Module
End Namespace
