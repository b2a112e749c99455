Namespace public_objects

    ' The list of text messages to send. sms_list_adder adds to it; sms_xml_saver writes it to
    ' data\sms\sms_list.xml (with its schema), which olampus_ns.group_sending_program reads and sends.
    Partial Public Module major

        Private sms_list As DataTable

        Private Function sms_table() As DataTable
            If sms_list Is Nothing Then
                sms_list = New DataTable("sms_list")
                For Each c As String In New String() {"num", "f_name", "l_name", "acc_num", "country_code", "mobile", "text", "sms_date", "caption", "group_name", "group_code"}
                    sms_list.Columns.Add(c, GetType(String))
                Next
            End If
            Return sms_list
        End Function

        ' One message: to whom (row number, names, account, country code, mobile), what, when, under which caption and
        ' group. connection_string (the database the recipient came from) is not kept.
        Public Sub sms_list_adder(ByVal num As Object, ByVal f_name As Object, ByVal l_name As Object, ByVal acc_num As Object, ByVal country_code As Object, _
                                  ByVal mobile As Object, ByVal text As Object, ByVal sms_date As Object, ByVal caption As Object, _
                                  ByVal group_name As Object, ByVal group_code As Object, ByVal connection_string As String)
            Dim values() As Object = {num, f_name, l_name, acc_num, country_code, mobile, text, sms_date, caption, group_name, group_code}
            Dim r As DataRow = sms_table().NewRow()
            For i As Integer = 0 To values.Length - 1
                r(i) = dt_compute_to_string(values(i))
            Next
            sms_list.Rows.Add(r)
        End Sub

        ' The list to data\sms\sms_list.xml (an empty list too), then a new list begins.
        Public Sub sms_xml_saver()
            Dim path As String = pathh("\data\sms\sms_list.xml")
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
            sms_table().WriteXml(path, XmlWriteMode.WriteSchema)
            sms_list.Clear()
        End Sub
    End Module
End Namespace
