''' <summary>
''' Public class whose declaration here adds no fields, methods or behavior.
''' </summary>
Public Class cheque_print

End Class
