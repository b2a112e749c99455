''' <summary>
''' A form for editing the menu text and icon of one of four cheque variants, stored in the
''' "ch_v2010" settings through major.sett_reader2_all and major.sett_writer2_all. On load, settings
''' slot 29 picks the variant, which fills the two text boxes and the icon from that variant's own
''' slots, and every context-menu item gets its picture. Choosing a menu item runs icon_loader,
''' which swaps Button2's image and puts the chosen name in Label5. Saving with Button1 or F5 writes
''' the text boxes and Label5 back to the variant's slots. Closing the form, or returning from the
''' cheque_setting dialog, calls major_me.menu_data_loader.
''' </summary>
Public Class new_cheq_stt
    ''' <summary>
    ''' The returned empty string is ignored by every caller here; the function is used only for its
    ''' effects on Button2 and Label5.
    ''' </summary>
    Public Function icon_loader(ByVal ch_name As String)
        Dim adress As String = major.pathh("\data\pics\menus\o_" & ch_name & ".png")

        ' An empty name or a missing file both fall back to the "sayer" icon. For example, ""
        ' gives "o_.png", which is then replaced, and Label5 shows "sayer", the value a later save
        ' stores.
        If ch_name = "" Or Not IO.File.Exists(adress) Then
            adress = major.pathh("\data\pics\menus\o_sayer.png")
            ch_name = "sayer"
        End If

        Dim bckimage As Drawing.Bitmap = major.pic_loader(adress, False)
        ' The new image is assigned before the old one is disposed, so Button2 never holds a
        ' disposed bitmap.
        Dim oldImage As Image = Button2.Image
        Button2.Image = bckimage
        If oldImage IsNot Nothing Then oldImage.Dispose()

        Label5.Text = ch_name
        bckimage = Nothing
        Return ""
    End Function

    ''' <summary>
    ''' Only ToolStripMenuItem entries get a picture, so separators and other item types are
    ''' skipped. An item named saman loads o_saman.png, the same naming icon_loader uses, but with
    ''' no fallback here.
    ''' </summary>
    Public Sub loader_all()
        Dim cm As ContextMenuStrip = Me.ContextMenuStrip1

        Dim i7 As Boolean = False
        Dim i9 As String
        For i As Integer = 0 To cm.Items.Count - 1
            If cm.Items(i).GetType() Is GetType(ToolStripMenuItem) Then
                i9 = cm.Items(i).Name
                ' With scaling off, each icon is drawn at its file's own size.
                cm.Items(i).ImageScaling = ToolStripItemImageScaling.None
                cm.Items(i).Image = major.pic_loader(major.pathh("\data\pics\menus\o_" & cm.Items(i).Name & ".png"), False)

            End If
        Next i

    End Sub
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        major_me.menu_data_loader()
    End Sub
    Private Sub new_cheq_stt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F3
                f3Button4_Click(sender, e)
            Case Keys.F5
                f5Button1_Click(sender, e)
        End Select
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each variant uses its own slots for main text, sub text and icon: d1 uses 30, 31 and 38;
        ' d2 uses 32, 33 and 39; p1 uses 34, 35 and 40; p2 uses 36, 37 and 41. Any other value
        ' leaves the fields untouched, but the menu images still load.
        Dim st1 As String = major.sett_reader2_all(29, "ch_v2010")
        If st1 = "d1" Then
            ch_name.Text = "چک جدید دولتی 1"
            main_menuTextBox1.Text = major.sett_reader2_all(30, "ch_v2010")
            sub_menuTextBox2.Text = major.sett_reader2_all(31, "ch_v2010")
            Me.icon_loader((major.sett_reader2_all(38, "ch_v2010")))
        ElseIf st1 = "d2" Then
            ch_name.Text = "چک جدید دولتی 2"
            main_menuTextBox1.Text = major.sett_reader2_all(32, "ch_v2010")
            sub_menuTextBox2.Text = major.sett_reader2_all(33, "ch_v2010")
            Me.icon_loader((major.sett_reader2_all(39, "ch_v2010")))
        ElseIf st1 = "p1" Then
            ch_name.Text = "چک جدید غیر دولتی 1"
            main_menuTextBox1.Text = major.sett_reader2_all(34, "ch_v2010")
            sub_menuTextBox2.Text = major.sett_reader2_all(35, "ch_v2010")
            Me.icon_loader((major.sett_reader2_all(40, "ch_v2010")))
        ElseIf st1 = "p2" Then
            ch_name.Text = "چک جدید غیر دولتی 2"
            main_menuTextBox1.Text = major.sett_reader2_all(36, "ch_v2010")
            sub_menuTextBox2.Text = major.sett_reader2_all(37, "ch_v2010")
            Me.icon_loader((major.sett_reader2_all(41, "ch_v2010")))
        End If
        Me.loader_all()

    End Sub

    Private Sub f5Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        major.show_hide_progress(1, "درحال ذخیره اطلاعات")

        ' Slot 29 is read again here, so the writes go to the same slots that Form2_Load read
        ' from.
        Dim st1 As String = major.sett_reader2_all(29, "ch_v2010")
        If st1 = "d1" Then
            major.sett_writer2_all(30, main_menuTextBox1.Text, "ch_v2010")
            major.sett_writer2_all(31, sub_menuTextBox2.Text, "ch_v2010")
            major.sett_writer2_all(38, Label5.Text, "ch_v2010")
        ElseIf st1 = "d2" Then
            major.sett_writer2_all(32, main_menuTextBox1.Text, "ch_v2010")
            major.sett_writer2_all(33, sub_menuTextBox2.Text, "ch_v2010")
            major.sett_writer2_all(39, Label5.Text, "ch_v2010")
        ElseIf st1 = "p1" Then
            major.sett_writer2_all(34, main_menuTextBox1.Text, "ch_v2010")
            major.sett_writer2_all(35, sub_menuTextBox2.Text, "ch_v2010")
            major.sett_writer2_all(40, Label5.Text, "ch_v2010")
        ElseIf st1 = "p2" Then
            major.sett_writer2_all(36, main_menuTextBox1.Text, "ch_v2010")
            major.sett_writer2_all(37, sub_menuTextBox2.Text, "ch_v2010")
            major.sett_writer2_all(41, Label5.Text, "ch_v2010")
        End If

        major.show_hide_progress(2, "درحال ذخیره اطلاعات")
    End Sub

    Private Sub f3Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        cheque_setting.ShowDialog()
        ' The menu data is reloaded after the settings dialog closes, because that dialog may have
        ' changed it.
        major_me.menu_data_loader()
    End Sub

    ''' <summary>
    ''' All bank items share this handler, and the clicked item's Name becomes the icon name, so
    ''' each item name must match an o_&lt;name&gt;.png file.
    ''' </summary>
    Private Sub bahmane_esar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bahmane_esar.Click, eqtesade_novin.Click, markazi.Click, saman.Click, sina.Click, tat.Click, toseeh_eslami.Click, toseh_taavon.Click, sayer.Click
        Me.icon_loader((DirectCast(DirectCast((sender), Object), System.Windows.Forms.ToolStripMenuItem)).Name)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        major.movie_player(major.pathh("\data\help\movie\data\tutorial\1002\p8p_2_7_add_new_cheque.wmv"))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        major.button_context_menu(Button2, ContextMenuStrip1)
    End Sub

End Class
