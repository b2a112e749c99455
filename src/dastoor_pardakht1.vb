''' <summary>
''' The payment order (form 1) print_dastoor_pardakht prints from the written cheque: fund, bank, payee, amount in words and figures.
''' </summary>
Public Class dastoor_pardakht1

End Class
