' Tests of the replacements of the maker's libraries olampus_ns and oranus_att (stubs/olampus_ns, stubs/oranus_att).
Public Class olampus_tests

    Private Shared Function data(ByVal ParamArray parts As String()) As String
        ' Builds a path under the program folder's data directory from the given parts.
        Return IO.Path.Combine(program_folder(), "data", IO.Path.Combine(parts))
    End Function

    ' Writes the rows as major.grid_print_data_to_xml does (data/print/<table>.xml, with schema).
    Private Shared Sub write_print_rows(ByVal table As String)
        ' The rows go in as 3, 1, 2, so any sort shows in the order read back. WriteSchema keeps
        ' num as Integer and mablaq as Double.
        Dim ds As New DataSet("cyvoro")
        Dim t As DataTable = ds.Tables.Add(table)
        t.Columns.Add("num", GetType(Integer))
        t.Columns.Add("l_name", GetType(String))
        t.Columns.Add("mablaq", GetType(Double))
        t.Rows.Add(3, "سومی", 300.5)
        t.Rows.Add(1, "اولی", 1500000)
        t.Rows.Add(2, "دومی", 0)
        IO.Directory.CreateDirectory(data("print"))
        t.WriteXml(data("print", table & ".xml"), XmlWriteMode.WriteSchema)
    End Sub

    <Fact>
    Public Sub print_select_prints_the_title_header_lines_and_the_written_rows_in_the_tag_order()
        write_print_rows("olampus_test")
        Dim f As New olampus_ns.print_select
        ' The tag's fields split on @. In order: table, filter, connection and a padded title that
        ' print_select trims. Then p, and True37, which gives print_allowed True and feature code
        ' 37. Three header lines follow, then True and the sort ASC,num.
        CType(f, Control).Tag = "olampus_test@num<1100@Data Source=|DataDirectory|\data\base\main.mdf@ لیست مشتریان @p@True37@از تاریخ: 1403/01/01@تا تاریخ: 1403/12/29@نام کاربر: مدیر@True@ASC,num"
        Dim cells As List(Of String()) = Nothing
        ui.answering(Of olampus_ns.print_select)(Sub(p) cells = p.print_rows(), Sub() f.ShowDialog())
        Assert.Equal("لیست مشتریان", f.title)
        Assert.Equal({"از تاریخ: 1403/01/01", "تا تاریخ: 1403/12/29", "نام کاربر: مدیر"}, f.header_lines)
        Assert.True(f.print_allowed)
        ' Sorted ascending by num, row 1 comes first, with 1500000 printed as 1,500,000.
        Assert.Equal({"1", "اولی", "1,500,000"}, cells(0))
        Assert.Equal({"2", "3"}, {cells(1)(0), cells(2)(0)})
        Using page As New Bitmap(600, 800), g As Graphics = Graphics.FromImage(page)
            ' On this 520 × 720 area, draw_page returns False and printed_rows counts all 3 rows.
            Assert.False(f.draw_page(g, New Rectangle(40, 40, 520, 720)))
        End Using
        Assert.Equal(3, f.printed_rows)
    End Sub

    <Theory>
    <InlineData("olampus_test@num<1100@cs@ لیست @p@False37", 0, False, "37")>
    <InlineData("olampus_test@num<1100@cs@ لیست @p@True@vch_2012_4", 0, True, "vch_2012_4")>
    <InlineData("olampus_test@num<1100@cs@ لیست @p@True37@تاریخ گزارش: 1403/05/05@ساعت چاپ: 10:00:00@نام کاربر: مدیر", 3, True, "37")>
    Public Sub print_select_takes_tags_of_6_7_and_9_fields_unsorted_and_refuses_print_without_the_edition(ByVal tag As String, ByVal headers As Integer, ByVal allowed As Boolean, ByVal code As String)
        write_print_rows("olampus_test")
        Dim f As New olampus_ns.print_select With {.Tag = tag}
        f.Show()
        f.Close()
        ' The three tags have 6, 7 and 9 fields. False37 turns printing off with code 37, True
        ' followed by a 7th field takes that field as the code, and the 9-field tag adds three
        ' header lines.
        Assert.Equal(headers, f.header_lines.Count)
        Assert.Equal(allowed, f.print_allowed)
        Assert.Equal(code, f.feature_code)
        ' None of these tags carries a sort field, so the rows keep their written order 3, 1, 2.
        Assert.Equal({"3", "1", "2"}, f.print_rows().ConvertAll(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub an_attachment_added_to_a_record_lists_loads_as_its_picture_and_removes()
        Dim archive As String = data("base", "zip_data", "customer_info99901.zip")
        ' File.Delete does nothing when the file is absent, so this only clears an archive left
        ' from an earlier run.
        IO.File.Delete(archive)
        Dim source As String = data("olampus_test_sign.png")
        Using b As New Bitmap(4, 4)
            b.Save(source, Imaging.ImageFormat.Png)
        End Using
        ' The tag begins with customer_info and 99901, matching the archive name cleared before
        ' and after the test; True6 allows attaching.
        Dim a As New oranus_att.attachment_new With {.Tag = "customer_info@99901@True6@ -عضو آقای / خانم :  آزمون@customer_section"}
        a.Show()
        Try
            Dim stored As String = a.add_file(source, "نمونه امضا")
            ' The list shows the caption with the source file's extension: نمونه امضا.png.
            Assert.Equal("نمونه امضا.png", a.files_list.Items(0).Text)
            ' att_selectable_loader matches on part of the caption: نمون finds the picture and مهر
            ' finds nothing.
            Assert.NotNull(oranus_att.public_objects.att_selectable_loader("customer_info", "99901", "نمون"))
            Assert.Null(oranus_att.public_objects.att_selectable_loader("customer_info", "99901", "مهر"))
            ' Removing the file by the name add_file returned empties the list, and the loader no
            ' longer finds it.
            a.remove_file(stored)
            Assert.Equal(0, a.files_list.Items.Count)
            Assert.Null(oranus_att.public_objects.att_selectable_loader("customer_info", "99901", "نمون"))
        Finally
            a.Close()
            IO.File.Delete(archive)
        End Try
    End Sub

    <Fact>
    Public Sub attaching_is_refused_with_a_message_when_the_edition_does_not_allow_it()
        Dim source As String = data("olampus_test_refused.txt")
        IO.File.WriteAllText(source, "x")
        Dim a As New oranus_att.attachment_new With {.Tag = "customer_info@99903@False6@ -عضو آقای / خانم :  آزمون@customer_section"}
        a.Show()
        Dim told As Boolean = False
        Dim stored As String = "?"
        ' With False6, add_file raises a form and returns Nothing, and no archive is created.
        ui.answering(Of Form)(Sub(m) told = True, Sub() stored = a.add_file(source, "قرارداد"))
        a.Close()
        Assert.True(told)
        Assert.Null(stored)
        Assert.False(IO.File.Exists(data("base", "zip_data", "customer_info99903.zip")))
    End Sub

    <Fact>
    Public Sub a_group_sms_list_reaches_the_gateway_one_line_per_member_with_a_mobile()
        Dim t As New DataTable("sms_list")
        For Each c As String In {"num", "f_name", "l_name", "acc_num", "country_code", "mobile", "text", "sms_date", "caption", "group_name", "group_code"}
            t.Columns.Add(c, If(c = "num" OrElse c = "acc_num" OrElse c = "country_code" OrElse c = "group_code", GetType(Integer), GetType(String)))
        Next
        ' Member 2 has an empty mobile, so only members 1 and 3 reach gateway.txt.
        t.Rows.Add(1, "علی", "احمدی", 1, 98, "09120000001", " " & vbNewLine & "صندوق", "1403/05/05", "ارسال", "عمومی", 1)
        t.Rows.Add(2, "رضا", "رضایی", 2, 98, "", " " & vbNewLine & "صندوق", "1403/05/05", "ارسال", "عمومی", 1)
        t.Rows.Add(3, "مریم", "کریمی", 3, 98, "09120000003", " " & vbNewLine & "صندوق", "1403/05/05", "ارسال", "عمومی", 1)
        IO.Directory.CreateDirectory(data("sms"))
        t.WriteXml(data("sms", "sms_list.xml"), XmlWriteMode.WriteSchema)
        ' Clearing gateway.txt first means ReadAllLines sees only this run's lines.
        If IO.File.Exists(data("sms", "gateway.txt")) Then IO.File.Delete(data("sms", "gateway.txt"))
        Dim g As New olampus_ns.group_sending_program With {.Tag = "ارسال به اعضاء در تاریخ : 1403/05/05"}
        ui.answering(Of olampus_ns.group_sending_program)(Sub(f) f.send_button.PerformClick(), Sub() g.ShowDialog())
        ' Each line is the mobile, a tab, then the text, with the text's line break written as the
        ' two characters \n.
        Assert.Equal({"09120000001" & vbTab & " \nصندوق", "09120000003" & vbTab & " \nصندوق"}, IO.File.ReadAllLines(data("sms", "gateway.txt")))
        Assert.Equal(2, g.sent_count)
    End Sub
End Class
