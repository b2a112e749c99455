''' <summary>
''' The payment order (form 2) print_dastoor_pardakht prints from the written cheque, with the manager's name and signature line.
''' </summary>
Public Class dastoor_pardakht2

End Class
