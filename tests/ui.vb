' Test helper: answers the dialogs that a job opens, as a user would.
Public Module ui

    ' Runs job; each time a form of type T is shown modally while it runs, answer(form) is called and the form closed.
    Public Sub answering(Of T As Form)(ByVal answer As Action(Of T), ByVal job As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible AndAlso f.Modal Then
                                           answer(DirectCast(f, T))
                                           If f.Visible Then f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
    End Sub
End Module
