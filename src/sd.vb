' The "saved" notice that min_balance and vam_status_change show after a save; Button1 closes it.
Public Class sd

End Class
