' Stand-in for font_installer_ns.jkhtvb of the maker's font-installer library (can't be had).
' master only creates it; no member is used.
Namespace font_installer_ns
    Public Class jkhtvb
    End Class
End Namespace
