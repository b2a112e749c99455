''' <summary>
''' Tests three forms. The first is a cheque-state dialog that shows the number passed in its Tag
''' and leaves the state picked in st. The second is a combo item adder: its Tag names a target
''' combo as "ComboBox2@combo_owner_test", it adds the typed item to that combo, and it writes the
''' combo's items to combo_info.mdf as an ini file. The third is a set of layout forms whose places
''' and texts come from embedded resources. Each dialog is driven through ui.answering while
''' ShowDialog blocks, and the ini file is restored in Finally.
''' </summary>
Public Class dialogs_tests

    <Fact>
    Public Sub cheque_current_state_leaves_the_chosen_state_in_st()
        Dim f As New cheque_current_state With {.Tag = "1234"}
        Dim shown As String = Nothing
        ui.answering(Of cheque_current_state)(Sub(d)
                                                  shown = d.num_Label.Text
                                                  ' Index 1 is the state expected in st as "پاس شد".
                                                  d.ComboBox1.SelectedIndex = 1
                                                  d.Button1.PerformClick()
                                              End Sub, Sub() f.ShowDialog())
        Assert.Equal("1234", shown)
        Assert.Equal("پاس شد", f.st)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub combo_item_adder_adds_to_the_items_the_form_shows_and_keeps_them_for_the_readers()
        Dim path As String = public_objects.major.pathh("\data\base\combo_info.mdf")
        Dim before As String = ui.file_text(path)
        Dim owner As New Form With {.Name = "combo_owner_test"}
        Dim combo As New ComboBox With {.Name = "ComboBox2"}
        combo.Items.AddRange(New Object() {"کارمند", "آزاد"})
        owner.Controls.Add(New GroupBox With {.Name = "GroupBox1"})
        owner.Controls("GroupBox1").Controls.Add(combo)
        ' The owner is named, shown, and holds the combo inside GroupBox1, so the adder is tested
        ' on a form shaped like the ones it serves.
        owner.Show()
        Try
            Dim adder As New combo_item_adder With {.Tag = "ComboBox2@combo_owner_test"}
            ui.answering(Of combo_item_adder)(Sub(d)
                                                  d.TextBox1.Text = "معلم"
                                                  d.Button1.PerformClick()
                                              End Sub, Sub() adder.ShowDialog())
            Dim ini As New olampus_ns.ini_reader.IniReader(path)
            ' The combo had two items and gains the typed one, giving a count of 3; item numbers
            ' start at 0, so item_2 is the new one.
            Assert.Equal("3", ini.Read("combo_owner_test", "ComboBox2_item_count", ""))
            Assert.Equal("آزاد", ini.Read("combo_owner_test", "ComboBox2_item_1", ""))
            Assert.Equal("معلم", ini.Read("combo_owner_test", "ComboBox2_item_2", ""))
        Finally
            owner.Close()
            ui.put_back(path, before)
        End Try
    End Sub

    <Theory>
    <InlineData("customer_register", "GroupBox1")>
    <InlineData("vam_desk", "Panel4")>
    <InlineData("variz_bardasht_desk", "Panel4")>
    <InlineData("customer_karkard_rep", "Panel4")>
    Public Sub a_layout_form_finds_its_places_and_texts_in_its_embedded_resources(ByVal form As String, ByVal container As String)
        ' The resource base name is "zaltatra." plus the form name, looked up in the assembly that
        ' holds save_dialoge.
        Dim resources As New Resources.ResourceManager("zaltatra." & form, GetType(save_dialoge).Assembly)
        ' A location left at Point.Empty would mean the container's place was not found in the
        ' resources.
        Assert.NotEqual(Point.Empty, CType(resources.GetObject(container & ".Location"), Point))
        Assert.False(CType(resources.GetObject("$this.ClientSize"), Size).IsEmpty)
        Assert.NotEmpty(resources.GetString("$this.Text"))
    End Sub
End Class
