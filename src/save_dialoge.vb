' The "saved" notice shown after a save; Button1 (the accept and cancel button) closes it.
Public Class save_dialoge

End Class
