' The typed DataSets made from the pieces and their TableAdapters, on database files made from the schema.
Public Class pieces_tests

    <Fact>
    Public Sub cyvoro2_info_saves_a_new_row_and_an_edit_by_key_and_reads_them_back()
        ui.fresh_db("info_PR")
        Try
            Dim ta As New cyvoro2TableAdapters.infoTableAdapter
            Dim ds As New cyvoro2
            ' max_num has no value while the table is empty.
            Assert.False(ta.max_num().HasValue)
            Dim r As cyvoro2.infoRow = ds.info.NewinfoRow()
            r.num = 1 : r.check_date = "1395/01/15" : r.price = 2500000 : r.girandeh = "علی رضایی" : r.desc = "قسط"
            r("statuss") = "در جریان وصول" : r.toman = True : r.nesf = False
            ds.info.AddinfoRow(r)
            ' Update returns the number of rows written: 1 for this insert and 1 for the edit
            ' found by key on the next lines.
            Assert.Equal(1, ta.Update(ds.info))
            ds.info.FindBynum(1)("statuss") = "پاس شد"
            ds.info.FindBynum(1).price = 3000000
            Assert.Equal(1, ta.Update(ds.info))
            Dim back As New cyvoro2
            ' FillBy_date_date keeps rows whose check_date lies in the range, and 1395/01/15 is
            ' inside it.
            ta.FillBy_date_date(back.info, "1395/01/01", "1395/01/31")
            Assert.Equal(1, back.info.Count)
            Assert.Equal("پاس شد", back.info(0)("statuss"))
            Assert.Equal(3000000.0, back.info(0).price)
            Assert.Equal("علی رضایی", back.info(0).girandeh)
            Assert.True(back.info(0).toman)
            Assert.False(back.info(0).nesf)
            Assert.Equal(1, ta.max_num().GetValueOrDefault)
            ' By default a TableAdapter clears the table before a Fill, so the later range, which
            ' holds no cheque, leaves 0 rows.
            ta.FillBy_date_date(back.info, "1395/02/01", "1395/02/31")
            Assert.Equal(0, back.info.Count)

            Dim banks As New cyvoro3TableAdapters.info_bank_nameTableAdapter
            Dim ds3 As New cyvoro3
            ' Sets bank_name on every info row so info_bank_name has a value to return.
            ui.run_sql_on(zaltatra.My.MySettings.Default.info_PRConnectionString, "UPDATE info SET bank_name = 'ملی'")
            banks.Fill(ds3.info_bank_name)
            Assert.Equal("ملی", ds3.info_bank_name(0).bank_name)
        Finally
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub cyvoro2_bank_info_keeps_owner_name_and_gives_the_bank_name_by_code()
        ui.fresh_db("info_PR")
        Try
            Dim ta As New cyvoro2TableAdapters.bank_infoTableAdapter
            Dim ds As New cyvoro2
            ' fillby_jari_number returns Nothing while no row has number 7, and ملت once one does.
            Assert.Null(ta.fillby_jari_number(7))
            ' Addbank_infoRow returns the new row, so owner_name is set on it before Update.
            ds.bank_info.Addbank_infoRow(7, "ملت", "مرکزی", "123-45", 1000)("owner_name") = "صندوق"
            ta.Update(ds.bank_info)
            Assert.Equal("ملت", ta.fillby_jari_number(7))
            Dim back As New cyvoro2
            ta.Fill(back.bank_info)
            Assert.Equal("صندوق", back.bank_info(0)("owner_name"))
        Finally
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub cheque_books_make_leaves_and_a_leaf_of_a_written_cheque_counts_as_issued()
        ui.fresh_db("info_PR")
        Try
            Dim books As New cyvoro2TableAdapters.dase_check_listTableAdapter
            Dim st As New cyvoro2TableAdapters.check_st_listTableAdapter
            Assert.False(books.max_num().HasValue)
            For i As Integer = 100 To 102
                ' Numbers come from max_num + 1, which is 0 + 1 on the empty table, so leaves 100,
                ' 101 and 102 of book 1001 get nums 1, 2 and 3.
                books.Insert(books.max_num().GetValueOrDefault + 1, 5, "ملی", "55-1", 1001, i)
            Next
            Assert.Equal(1, CInt(books.count_dc_pn(101, 1001)))
            Assert.Equal(0, CInt(st.count_bc_st_pn(1001, 5, 101, "صادر نشده")))
            ' A cheque in info with bank_code 5 and cheq_num 101 raises count_bc_st_pn from 0 to
            ' 1.
            ui.run_sql_on(zaltatra.My.MySettings.Default.info_PRConnectionString, "INSERT INTO info (num, bank_code, cheq_num, price) VALUES (1, 5, '101', 500)")
            Assert.Equal(1, CInt(st.count_bc_st_pn(1001, 5, 101, "صادر نشده")))
            Dim ds As New cyvoro2
            st.FillBy_check_code(ds.check_st_list, 1001)
            Assert.Equal(3, ds.check_st_list.Count)
            ' DeleteQuery1_num removes leaf 1, and DeleteQuery then removes the other two leaves
            ' of book 1001.
            Assert.Equal(1, books.DeleteQuery1_num(1))
            Assert.Equal(2, books.DeleteQuery(1001))
        Finally
            ui.fresh_db("info_PR")
        End Try
    End Sub

    ' The layout of one field as saver.vb saves it (font, place, size by cheque name) on the three layout tables,
    ' read back by ordinal as saver.object_info and saver_old read it.
    <Fact>
    Public Sub a_moved_field_is_saved_and_read_back_by_cheque_name()
        ui.fresh_db("info_PR")
        Try
            ui.run_sql_on(zaltatra.My.MySettings.Default.info_PRConnectionString, "INSERT INTO cheque_setting (cheque_name) VALUES ('ملی')")
            ui.run_sql_on(zaltatra.My.MySettings.Default.info_PRConnectionString, "INSERT INTO cheque_setting_orginal (cheque_name) VALUES ('ملی')")
            ui.run_sql_on(zaltatra.My.MySettings.Default.info_PRConnectionString, "INSERT INTO cheque_setting_print (cheque_name) VALUES ('ملی')")
            Dim tb As New TextBox With {.Font = New Font("Tahoma", 12, FontStyle.Bold), .Location = New Point(40, 30), .Size = New Size(120, 24)}
            Dim panell As New Panel With {.Size = New Size(700, 320)}
            Dim c As New cyvoro2TableAdapters.cheque_settingTableAdapter
            Dim o As New cyvoro2TableAdapters.cheque_setting_orginalTableAdapter
            Dim p As New cyvoro2TableAdapters.cheque_setting_printTableAdapter
            Assert.False(c.pic_size_x("نیست").HasValue)
            ' cheque_setting stores the top as 30 + (828 − 320) / 2 = 284 and the right offset as
            ' 700 − (40 + 120) = 540.
            c.UpdateQuery_darvagh(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, "ملی")
            ' cheque_setting_orginal keeps the raw location 40, 30 and the width 120.
            o.UpdateQuery_darvagh(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, "ملی")
            ' cheque_setting_print stores x as (827 − 700) / 2 + 40 = 103.5, which reads back
            ' through CInt as 104.
            p.UpdateQuery_darvagh(tb.Font.Name, tb.Font.Style, tb.Font.Size, (827 - panell.Width) / 2 + tb.Left, tb.Top, tb.Size.Width, tb.Size.Height, "ملی")
            ' The panel height, 320, is passed first and the width, 700, second; pic_size_x and
            ' pic_size_y return them in that order.
            c.UpdateQuery_picture(panell.Height, panell.Width, (827 - panell.Height) / 2, 0, "ملی")

            Dim cs As New cyvoro2.cheque_settingDataTable
            c.Fillby_name(cs, "ملی")
            ' The darvagh fields start at ordinal 31: font name, style and size, then the two
            ' coordinates.
            Dim a1 As Integer = 31
            Assert.Equal(tb.Font.Name, cs.Rows(0).Item(a1).ToString)
            Assert.Equal(CInt(FontStyle.Bold), CInt(Val(cs.Rows(0).Item(a1 + 1))))
            Assert.Equal(12, CInt(Val(cs.Rows(0).Item(a1 + 2))))
            Assert.Equal(284, CInt(cs.Rows(0).Item(a1 + 3)))
            Assert.Equal(540, CInt(cs.Rows(0).Item(a1 + 4)))
            Assert.Equal(320, c.pic_size_x("ملی").GetValueOrDefault)
            Assert.Equal(700, c.pic_size_y("ملی").GetValueOrDefault)

            Dim os As New cyvoro2.cheque_setting_orginalDataTable
            o.Fillby_name(os, "ملی")
            Assert.Equal(40, CInt(os.Rows(0).Item(a1 + 3)))
            Assert.Equal(30, CInt(os.Rows(0).Item(a1 + 4)))
            Assert.Equal(120, CInt(os.Rows(0).Item(a1 + 5)))

            Dim ps As New cyvoro2.cheque_setting_printDataTable
            p.Fillby_name(ps, "ملی")
            Assert.Equal(104, CInt(ps.Rows(0).Item(a1 + 3)))
            Assert.Equal(tb.Size.Height, ps.FindBycheque_name("ملی").darvagh_size_y)
            ' Changing the font size on the typed row and calling Update writes one row, and a new
            ' Fillby_name reads back 14.
            ps(0).darvagh_fsize = 14
            Assert.Equal(1, p.Update(ps))
            p.Fillby_name(ps, "ملی")
            Assert.Equal(14, ps(0).darvagh_fsize)
        Finally
            ui.fresh_db("info_PR")
        End Try
    End Sub

    <Fact>
    Public Sub main_mdf_adapters_sum_a_voucher_and_save_a_member_group()
        ui.fresh_db("main")
        Try
            Dim goods As New cyvoro1TableAdapters.sanad_dasti_goodsTableAdapter
            ' sum_bed has no value while voucher 9 has no rows.
            Assert.False(goods.sum_bed(9).HasValue)
            ui.run_sql("INSERT INTO sanad_dasti_goods (num, sanad_code, bed_perice, bes_perice) VALUES (1, 9, 1500, 0), (2, 9, 0, 1500), (3, 9, 250, 0)")
            ' The debits are 1,500 + 250 = 1,750 and the credit is 1,500, both returned as Long.
            Assert.Equal(1750L, goods.sum_bed(9).Value)
            Assert.Equal(1500L, goods.sum_bes(9).Value)

            Dim ta As New fenbetor_givetakeTableAdapters.group_registerTableAdapter
            Dim ds As New fenbetor_givetake
            ' Group 1 is added with darsad_karmozd 2.5, saved, renamed and saved again; the
            ' read-back holds the new name and the same percent.
            ds.group_register.Addgroup_registerRow(1, "کارمندان", 2.5, "", "جاری", 1)
            ta.Update(ds.group_register)
            ds.group_register.FindBynum(1).name_group = "بازنشستگان"
            ta.Update(ds.group_register)
            Dim back As New fenbetor_givetake
            ta.Fill(back.group_register)
            Assert.Equal("بازنشستگان", back.group_register(0).name_group)
            Assert.Equal(2.5, back.group_register(0).darsad_karmozd)
        Finally
            ui.fresh_db("main")
        End Try
    End Sub
End Class
