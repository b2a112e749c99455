' Paper orientation (0 portrait, 1 landscape) and margins (hundredths of an inch) for chart_rep's print.
Public Class chart_print_setting

    Private Sub chart_print_setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If paper_orintationCombo.SelectedIndex < 0 Then paper_orintationCombo.SelectedIndex = 0
    End Sub
End Class
