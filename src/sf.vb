' The licence-error notice that master.hle shows when the dongle check fails (picture and error code set by the caller).
Public Class sf

End Class
