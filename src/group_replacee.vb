' The holder whose Tag (a group's position) group_select_old reads.
Public Class group_replacee

End Class
