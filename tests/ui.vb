' Test helper: answers the dialogs that a job opens, as a user would.
Public Module ui

    ' Runs job; each time a form of type T is shown modally while it runs, answer(form) is called and the form closed.
    Public Sub answering(Of T As Form)(ByVal answer As Action(Of T), ByVal job As Action)
        Dim timer As New Timer With {.Interval = 50}
        ' A form answered is not answered again while it stays shown: its answer, or its closing, may open a dialog of
        ' its own, which ticks on.
        Dim answered As New List(Of Form)
        AddHandler timer.Tick, Sub()
                                   answered.RemoveAll(Function(a) Not a.Visible)
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible AndAlso f.Modal AndAlso Not answered.Contains(f) Then
                                           answered.Add(f)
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

    ' Makes data\base\<name>.mdf afresh from src/data/base/<name>*.sql in name order, as the build does.
    Public Sub fresh_db(ByVal name As String)
        Dim folder As String = public_objects.program_folder()
        Dim db As String = IO.Path.Combine(folder, "data", "base", name & ".mdf")
        Dim sql_folder As String = IO.Path.GetFullPath(IO.Path.Combine(folder, "..", "..", "..", "src", "data", "base"))
        IO.File.Delete(db)
        Dim script As String = "cat '" & sql_folder & "'/" & name & "*.sql | sqlite3 -bail '" & db & "'"
        Dim p As Process = Process.Start(New ProcessStartInfo("sh", "-c """ & script & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub
End Module

' The teller desk repeats the licence check at random (1 in 10 opens), which the dongle stand-in fails and the program
' ends: the tests that open it draw low, so the draw never falls on it.
Friend Module repeat_check
    Public Class lowest_draw
        Inherits Random
        Public Overrides Function [Next](ByVal min As Integer, ByVal max As Integer) As Integer
            Return min
        End Function
    End Class

    Public Sub draws(ByVal r As Random)
        GetType(major).GetField("rnd", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, r)
    End Sub

    Public Sub drawing_low(ByVal job As Action)
        draws(New lowest_draw())
        Try
            job()
        Finally
            draws(New Random())
        End Try
    End Sub
End Module
