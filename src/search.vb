''' <summary>
''' The cheque search info_print opens (F8): search_info_sub over info_print's cheques (Tag "i", set in the designer).
''' </summary>
Public Class search

End Class
