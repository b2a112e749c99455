' Stand-in for the SMS gateway that the maker's olampus_ns senders (unit_sms_sender, group_sending_program) hand
' their messages to (can't be had): each message sent appends one line "mobile<TAB>text" to
' <program folder>/data/sms/gateway.txt, the text's line breaks written as \n.
Namespace olampus_ns
    Public Class sms_gateway
        Public Shared Sub send(ByVal mobile As String, ByVal text As String)
            Dim file As String = data_path("sms", "gateway.txt")
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
            Dim body As String = If(text, "").Replace(vbCrLf, "\n").Replace(vbCr, "\n").Replace(vbLf, "\n")
            IO.File.AppendAllText(file, If(mobile, "").Trim() & vbTab & body & vbLf, New System.Text.UTF8Encoding(False))
        End Sub
    End Class
End Namespace
