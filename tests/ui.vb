' Test helper: answers the dialogs that a job opens, as a user would.
Public Module ui

    ' Runs job; each time a form of type T is shown modally while it runs, answer(form) is called and the form closed.
    Public Sub answering(Of T As Form)(ByVal answer As Action(Of T), ByVal job As Action)
        answering_where(Function(f) TypeOf f Is T, Sub(f) answer(DirectCast(f, T)), job)
    End Sub

    ' Runs job; each time a form that is_one picks is shown modally while it runs, answer(form) is called and the form
    ' closed.
    Public Sub answering_where(ByVal is_one As Func(Of Form, Boolean), ByVal answer As Action(Of Form), ByVal job As Action)
        Dim timer As New Timer With {.Interval = 50}
        ' A form answered is not answered again while it stays shown: its answer, or its closing, may open a dialog of
        ' its own, which ticks on.
        Dim answered As New List(Of Form)
        AddHandler timer.Tick, Sub()
                                   answered.RemoveAll(Function(a) Not a.Visible)
                                   For Each f As Form In Application.OpenForms
                                       If f.Visible AndAlso f.Modal AndAlso Not answered.Contains(f) AndAlso is_one(f) Then
                                           answered.Add(f)
                                           answer(f)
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

    ' Whether f is Mono's message box (MsgBox, MessageBox.Show).
    Public Function is_message_box(ByVal f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    ' The text of Mono's message box f, which draws its text itself and keeps it in msgbox_text; Nothing for another form.
    Public Function box_text(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(f)))
    End Function

    ' Runs job, answering each message box it shows with answer (Cancel: just closed); gives the boxes' texts in order.
    Public Function boxes_said(ByVal job As Action, Optional ByVal answer As DialogResult = DialogResult.Cancel) As List(Of String)
        Dim said As New List(Of String)
        answering_where(AddressOf is_message_box, Sub(b)
                                                      said.Add(box_text(b))
                                                      b.DialogResult = answer
                                                  End Sub, job)
        Return said
    End Function

    ' Clicks the button of a message box with this text ("OK", "Yes", ...).
    Public Sub click_button(ByVal box As Form, ByVal text As String)
        For Each c As Control In box.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then DirectCast(c, Button).PerformClick() : Exit For
        Next
    End Sub

    ' Clicks the item of menu with this caption, as a user does.
    Public Sub click_item(ByVal menu As ToolStripMenuItem, ByVal caption As String)
        menu.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = caption).PerformClick()
    End Sub

    ' Chooses cash box num, named name, as the fund's current one in setting.ini; ("", "") takes the choice back.
    Public Sub cash_box_chosen(ByVal num As Object, ByVal name As String)
        major.sandoq_num_write(num, soft_title)
        major.sandoq_name_write(name, soft_title)
    End Sub

    ' Runs each statement on main.mdf.
    Public Sub run_sql(ByVal ParamArray sql() As String)
        run_sql_on(zaltatra.My.MySettings.Default.mainConnectionString, sql)
    End Sub

    ' Runs each statement on the database of connection_string.
    Public Sub run_sql_on(ByVal connection_string As String, ByVal ParamArray sql() As String)
        Using cn As OdbcConnection = public_objects.db_connection(connection_string)
            cn.Open()
            For Each s As String In sql
                Using cmd As New OdbcCommand(s, cn) : cmd.ExecuteNonQuery() : End Using
            Next
        End Using
    End Sub

    ' Runs one statement on main.mdf with values for its ? marks.
    Public Sub run_sql_with(ByVal sql As String, ByVal ParamArray values() As Object)
        Using cn As OdbcConnection = public_objects.db_connection(zaltatra.My.MySettings.Default.mainConnectionString)
            cn.Open()
            Using cmd As New OdbcCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.Add(New OdbcParameter("p" & cmd.Parameters.Count, v))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' The first value the query gives on main.mdf.
    Public Function sql_value(ByVal sql As String) As Object
        Using cn As OdbcConnection = public_objects.db_connection(zaltatra.My.MySettings.Default.mainConnectionString)
            cn.Open()
            Using cmd As New OdbcCommand(sql, cn) : Return cmd.ExecuteScalar() : End Using
        End Using
    End Function

    ' What the file at path holds, Nothing when there is none: for put_back after a test that writes it.
    Public Function file_text(ByVal path As String) As String
        Return If(IO.File.Exists(path), IO.File.ReadAllText(path), Nothing)
    End Function

    ' Puts the file at path back as file_text found it (deleted when there was none).
    Public Sub put_back(ByVal path As String, ByVal text As String)
        If text Is Nothing Then IO.File.Delete(path) Else IO.File.WriteAllText(path, text)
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
