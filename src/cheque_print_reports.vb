' The two cheque reports preview_form works on: cp is the one it shows (the layout as cheque_setting draws it),
' cp_print the one it prints (the layout the printer settings place on the page).
Module cheque_print_reports
    Public cp As New cheque_print2
    Public cp_print As New cheque_print2
End Module
