' Bank picker dialog: loading fills the bank_info table, Enter or Escape sets the dialog result,
' and Up or Down moves the current bank row.
Imports System.Drawing.Printing
Imports olampus.table_a
Imports olampus.datagridview_f
Imports olampus.persian_date
Imports Stimulsoft.Report
Imports Stimulsoft.Base.Painters
Imports Stimulsoft.Report.Components

Public Class bank_select
    Private Sub bank_select_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Case Keys.Escape
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            ' Moving the binding source shifts the current row for bound controls; at the first or
            ' last row the move does nothing.
            Case Keys.Up
                Me.Bank_infoBindingSource.MovePrevious()
            Case Keys.Down
                Me.Bank_infoBindingSource.MoveNext()
        End Select
    End Sub

    Private Sub anbars_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failed fill is reported with the full exception text, and the form still opens.
        Try
            Me.Bank_infoTableAdapter.Fill(Me.Cyvoro.bank_info)
        Catch ex As Exception
            public_objects.major.msg(ex.ToString())
        End Try
    End Sub
End Class
