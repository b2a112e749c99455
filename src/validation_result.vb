' The list of problems found before a save; the caller fills ListBox1 and shows the dialog.
Public Class validation_result

End Class
