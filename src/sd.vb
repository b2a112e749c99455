' The "saved" notice that min_balance and vam_status_change show after a save: the same notice as save_dialoge.
Public Class sd
    Inherits save_dialoge

End Class
