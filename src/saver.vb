' Moves the layout of each cheque field (font name, style and size, position and size) between the
' editor's text boxes, two database tables and the DevExpress report labels, and picks the cheque
' picture for a cheque name. Function a writes a box's layout to both tables: cheque_setting gets
' coordinates shifted for the report, cheque_setting_orginal gets the raw editor coordinates.
' read_chq_sett1 and object_info_rev read the original table back into the editor.
' save2dev_cheque, save2dev_cheque_print and object_info read cheque_setting into the report
' labels. Every reader depends on the same row layout: nine fields of seven columns starting at
' column 3, then picture width, height, x and y in columns 66 to 69.
Imports zaltatra.cyvoro2

Module saver

    ''' <summary>
    ''' Stores one edited box and the panel picture for cheque_type. The field case is chosen by the
    ''' box's Name, so renaming a box on the form silently stops its layout being saved, although
    ''' the picture rows below are still written.
    ''' </summary>
    Public Function a(ByVal tb As TextBox, ByVal panell As Panel, ByVal cheque_type As String)

        Dim cheque_settingTableAdapter As New zaltatra.cyvoro2TableAdapters.cheque_settingTableAdapter
        Dim cheque_setting_orginalTableAdapter As New zaltatra.cyvoro2TableAdapters.cheque_setting_orginalTableAdapter
        Select Case tb.Name
#Region "set info"
            Case "perferaj"
                ' The report table gets a top moved down by half of (828 minus the panel height)
                ' and a left measured from the panel's right edge to the box's right edge. For
                ' example, panel 628 high and 1700 wide with the box at Top 100, Left 300, Width
                ' 400 gives 100 + 100 = 200 and 1700 - 700 = 1000.
                cheque_settingTableAdapter.Update_perferaj(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                ' The original table keeps the editor coordinates unchanged, and its width comes
                ' before its height, unlike the call above; object_info_rev reads these back as
                ' they are.
                cheque_setting_orginalTableAdapter.Update_perferaj(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)

            Case "dar_vagh"
                cheque_settingTableAdapter.UpdateQuery_darvagh(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.UpdateQuery_darvagh(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)

            Case "price_toman"
                cheque_settingTableAdapter.UpdateQuery_mablaq_toman(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.UpdateQuery_mablaq_toman(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)

            Case "price_horoof"
                cheque_settingTableAdapter.UpdateQuery_mablaqhoroof(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.UpdateQuery_mablaqhoroof(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)
            Case "price_adad"
                cheque_settingTableAdapter.UpdateQuery_mablaq_adad(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.UpdateQuery_mablaq_adad(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)
            Case "date_adad"
                cheque_settingTableAdapter.Update_date_adad(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.Update_date_adad(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)
            Case "date_horoof"
                cheque_settingTableAdapter.Update_date_horoof(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.Update_date_horoof(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)
            Case "qalam_khordegi"
                cheque_settingTableAdapter.Update_qalamkhordegi(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.Update_qalamkhordegi(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)
            Case "havaleh_kard"
                cheque_settingTableAdapter.UpdateQuery_havaleh_kard(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Top + (828 - panell.Height) / 2, panell.Width - (tb.Left + tb.Width), tb.Size.Height, tb.Size.Width, cheque_type)
                cheque_setting_orginalTableAdapter.UpdateQuery_havaleh_kard(tb.Font.Name, tb.Font.Style, tb.Font.Size, tb.Location.X, tb.Location.Y, tb.Size.Width, tb.Size.Height, cheque_type)
#End Region
        End Select


        ' Runs for every box, so each save also rewrites the picture rows. The report table gets
        ' height, width and a top of (827 - height) / 2, so a panel 627 high gives 100; the
        ' original table gets width, height and 0, 0.
        cheque_settingTableAdapter.UpdateQuery_picture(panell.Height, panell.Width, (827 - panell.Height) / 2, 0, cheque_type)
        cheque_setting_orginalTableAdapter.UpdateQuery_picture(panell.Width, panell.Height, 0, 0, cheque_type)



        ' Callers get no value back; the function is used only for its side effects on the two
        ' tables.
        Return Nothing
    End Function
    ''' <summary>
    ''' Turns a stored style code into a FontStyle: 1 is Bold, 2 Italic, 3 Regular, and both 4 and 5
    ''' are Underline. Any other code matches no case, so the function returns the default FontStyle
    ''' value, which is Regular.
    ''' </summary>
    Public Function font_info(ByVal font_style As Integer) As FontStyle
        Select Case font_style
            Case 1
                Return FontStyle.Bold
            Case 2
                Return FontStyle.Italic
            Case 3
                Return FontStyle.Regular
            Case 4
                Return FontStyle.Underline
            Case 5
                Return FontStyle.Underline
        End Select
    End Function
    ''' <summary>
    ''' Lays out one report label from the cheque_setting row of cheque_name, starting at column a1,
    ''' and also places pic when it is given. The position also gets the offsets and the alignment
    ''' mode read from the settings store.
    ''' </summary>
    Public Function object_info(ByVal a1 As Integer, ByVal tb As DevExpress.XtraReports.UI.XRLabel, ByVal cheque_name As String, Optional ByVal pic As DevExpress.XtraReports.UI.XRPictureBox = Nothing)
        Dim cheque_settingTableAdapter As New zaltatra.cyvoro2TableAdapters.cheque_settingTableAdapter
        Dim cheque_setting As New cyvoro2.cheque_settingDataTable
        Dim font_name As String
        Dim font_style As Integer
        Dim font_size As Single
        Dim w As Integer
        Dim h As Integer
        Dim x As Integer
        Dim y As Integer

        Dim X_cheq_picture As Integer
        Dim y_cheq_picture As Integer

        ' Each call queries the table again. Rows(0) below throws when no row matches cheque_name,
        ' which is why save2dev_cheque_print checks the row count before calling.
        cheque_settingTableAdapter.Fillby_name(cheque_setting, cheque_name)

        ' A field uses seven columns from a1: font name, style, size, x, y, width and height. For
        ' example, a1 = 10 gives columns 10 to 16.
        font_name = cheque_setting.Rows(0).Item(a1).ToString
        font_style = Val(cheque_setting.Rows(0).Item(a1 + 1))
        font_size = Val(cheque_setting.Rows(0).Item(a1 + 2))
        x = cheque_setting.Rows(0).Item(a1 + 3)
        y = cheque_setting.Rows(0).Item(a1 + 4)
        w = cheque_setting.Rows(0).Item(a1 + 5)
        h = cheque_setting.Rows(0).Item(a1 + 6)
        ' Columns 68 and 69 hold the picture's x and y. The label's x is shifted by the picture's
        ' x below.
        X_cheq_picture = cheque_setting.Rows(0).Item(68)
        y_cheq_picture = cheque_setting.Rows(0).Item(69)



        tb.Size = New Size(w, h)
        tb.Font = New Font(font_name, font_size, font_info(font_style))

        ' Settings 2 and 3 are multiplied by 3.6 and rounded to Integer; Val of a non-numeric
        ' value is 0. For example, "5" gives an offset of 18.
        Dim a2_p As Integer = Val(public_objects.major.sett_reader(2)) * 3.6
        Dim a3_p As Integer = Val(public_objects.major.sett_reader(3)) * 3.6
        ' Mode "1" adds the picture's x, "2" ignores it and "3" subtracts it. Any other value
        ' leaves the label where it was, although size and font have already been changed.
        Select Case public_objects.major.sett_reader(1)
            Case "1"
                tb.Location = New Point(x + X_cheq_picture + a3_p, y + a2_p)

            Case "2"
                tb.Location = New Point(x + a3_p, y + a2_p)
            Case "3"
                tb.Location = New Point(x - X_cheq_picture + a3_p, y + a2_p)

        End Select

        ' w and h are reused for the picture's width and height, from columns 66 and 67.
        w = cheque_setting.Rows(0).Item(66)
        h = cheque_setting.Rows(0).Item(67)


        ' Only a caller that passes pic moves the picture, so it is placed at most once per
        ' layout.
        If pic IsNot Nothing Then
            pic.Location = New Point(X_cheq_picture, y_cheq_picture)
            pic.Size = New Size(w, h)
        End If

        Return ""
    End Function
    ''' <summary>
    ''' Lays out the nine labels of chp with column starts 3, 10, 17 and so on up to 59, each step
    ''' being one seven-column field. It runs nine queries, one per object_info call.
    ''' </summary>
    Public Function save2dev_cheque(ByVal cheque_name As String, ByVal chp As cheque_print)


        ' Only this call passes PictureBox1, so the picture is placed along with the first field.
        object_info(3, chp.perferaj, cheque_name, chp.PictureBox1)

        object_info(10, chp.date_adad, cheque_name)
        object_info(17, chp.date_horoof, cheque_name)
        object_info(24, chp.poshtnevisi, cheque_name)
        object_info(31, chp.darvagh, cheque_name)
        object_info(38, chp.mablaq_horoof, cheque_name)
        object_info(45, chp.mablaq_adad, cheque_name)
        object_info(52, chp.mablaq_toman, cheque_name)
        object_info(59, chp.havleh, cheque_name)

        Return ""
    End Function
    'tabe moshabe ghablio dare revev ast 
    Public Function object_info_rev(ByVal a1 As Integer, ByVal tb As TextBox, ByVal cheque_name As String)
        ' Reads one field from the original table into an editor text box. Like object_info, it
        ' throws when no row matches, because Rows(0) is read without a check.
        Dim cheque_setting_orginalTableAdapter As New zaltatra.cyvoro2TableAdapters.cheque_setting_orginalTableAdapter
        Dim cheque_setting_orginal As New cyvoro2.cheque_setting_orginalDataTable

        Dim font_name As String
        Dim font_style As Integer
        Dim font_size As Single
        Dim w As Integer
        Dim h As Integer
        Dim x As Integer
        Dim y As Integer
        ' Stores the raw editor coordinates written by function a; no offset or alignment is
        ' applied.
        cheque_setting_orginalTableAdapter.Fillby_name(cheque_setting_orginal, cheque_name)


        font_name = cheque_setting_orginal.Rows(0).Item(a1).ToString
        font_style = Val(cheque_setting_orginal.Rows(0).Item(a1 + 1))
        font_size = Val(cheque_setting_orginal.Rows(0).Item(a1 + 2))
        x = cheque_setting_orginal.Rows(0).Item(a1 + 3)
        y = cheque_setting_orginal.Rows(0).Item(a1 + 4)
        w = cheque_setting_orginal.Rows(0).Item(a1 + 5)
        h = cheque_setting_orginal.Rows(0).Item(a1 + 6)

        tb.Size = New Size(w, h)
        tb.Font = New Font(font_name, font_size, font_info(font_style))
        ' The location is applied directly, unlike object_info, which adds offsets and the
        ' picture's x.
        tb.Location = New Point(x, y)

        w = cheque_setting_orginal.Rows(0).Item(66)
        h = cheque_setting_orginal.Rows(0).Item(67)
        x = cheque_setting_orginal.Rows(0).Item(68)
        y = cheque_setting_orginal.Rows(0).Item(69)
        ' Here cheque_setting is the editor form's picture box, not a table. The picture's place
        ' and size are rewritten on each of the nine calls.
        cheque_setting.PictureBox.Location = New Point(x, y)
        cheque_setting.PictureBox.Size = New Size(w, h)

        Return ""
    End Function
    ''' <summary>
    ''' Restores all nine editor boxes from the original table. The column starts match
    ''' save2dev_cheque, so each box pairs with the report label at the same start.
    ''' </summary>
    Public Function read_chq_sett1(ByVal cheque_name As String)

        object_info_rev(3, cheque_setting.perferaj, cheque_name)
        object_info_rev(10, cheque_setting.date_adad, cheque_name)
        object_info_rev(17, cheque_setting.date_horoof, cheque_name)
        ' Column 24 loads the box qalam_khordegi. The report fills poshtnevisi from the same
        ' columns.
        object_info_rev(24, cheque_setting.qalam_khordegi, cheque_name)
        object_info_rev(31, cheque_setting.dar_vagh, cheque_name)
        object_info_rev(38, cheque_setting.price_horoof, cheque_name)
        object_info_rev(45, cheque_setting.price_adad, cheque_name)
        object_info_rev(52, cheque_setting.price_toman, cheque_name)
        object_info_rev(59, cheque_setting.havaleh_kard, cheque_name)
        Return ""
    End Function
    ''' <summary>
    ''' Maps a cheque name to the path of its picture through pathh. An unknown name returns the
    ''' empty string.
    ''' </summary>
    Public Function pic_loader(ByVal cheq_name As String) As String
        Dim pic_addres As String = ""

        Select Case cheq_name
            Case "saderat1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\saderat\1.jpg")
            Case "saderat2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\saderat\2.jpg")
            Case "t_saderat1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\tosee_saderat\1.jpg")
            Case "melli1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\melli\1.jpg")
            Case "melli2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\melli\2.jpg")
            Case "melli3"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\melli\3.jpg")
            Case "melli4"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\melli\4.jpg")
            Case "melat1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\mellat\1.jpg")
            Case "melat2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\mellat\2.jpg")
            Case "melat3"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\mellat\3.jpg")
            Case "mehr1"
                pic_addres = public_objects.major.pathh("\data\pics\private\mehr\1.jpg")
            Case "mehr2"
                pic_addres = public_objects.major.pathh("\data\pics\private\mehr\2.jpg")
            Case "tejarat1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\tejarat\1.jpg")
            Case "tejarat2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\tejarat\2.jpg")
            Case "sepah1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\sepah\1.jpg")
            Case "sepah2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\sepah\2.jpg")
            Case "sepah3"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\sepah\3.jpg")
            Case "sepah4"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\sepah\4.jpg")
            Case "refah1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\refah\1.jpg")
            Case "refah2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\refah\2.jpg")
            Case "maskan1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\maskan\1.jpg")
            Case "maskan2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\maskan\2.jpg")
            Case "keshavarzi1"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\keshavarzi\1.jpg")
            Case "keshavarzi2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\keshavarzi\2.jpg")
            Case "keshavarzi3"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\keshavarzi\3.jpg")
            Case "parsian1"
                pic_addres = public_objects.major.pathh("\data\pics\private\parsian\1.jpg")
            Case "sanat_va_madan1"
                pic_addres = public_objects.major.pathh("\data\pics\private\sanat_madan\1.jpg")
            Case "ansar1"
                pic_addres = public_objects.major.pathh("\data\pics\private\ansar\1.jpg")
            Case "miqat1"
                pic_addres = public_objects.major.pathh("\data\pics\private\miqat\1.jpg")
            Case "pasargad1"
                pic_addres = public_objects.major.pathh("\data\pics\private\pasargad\1.jpg")
            Case "pasargad2"
                pic_addres = public_objects.major.pathh("\data\pics\private\pasargad\2.jpg")
            Case "postbank1"
                pic_addres = public_objects.major.pathh("\data\pics\private\post_bank\1.jpg")
            ' For d1, d2, p1 and p2, the name itself is the folder, so each has its own folder
            ' holding 1.jpg.
            Case "d1", "d2"
                pic_addres = public_objects.major.pathh("\data\pics\dolati\" & cheq_name & "\1.jpg")
            Case "p1", "p2"
                pic_addres = public_objects.major.pathh("\data\pics\private\" & cheq_name & "\1.jpg")
        End Select
        ' Setting the function name sets the return value. The empty starting value makes a miss
        ' detectable with IO.File.Exists.
        pic_loader = pic_addres
    End Function
    ''' <summary>
    ''' Returns the same pictures from the rev folder tree. It has no d1, d2, p1 or p2 case, and an
    ''' unknown name leaves pic_addres unassigned, so the result is Nothing.
    ''' </summary>
    Public Function pic_loader_revv(ByVal cheq_name As String) As String
        Dim pic_addres As String
        Select Case cheq_name
            Case "saderat1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\saderat\1.jpg")
            Case "saderat2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\saderat\2.jpg")
            Case "t_saderat1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\tosee_saderat\1.jpg")
            Case "melli1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\melli\1.jpg")
            Case "melli2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\melli\2.jpg")
            Case "melli3"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\melli\3.jpg")
            Case "melli4"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\melli\4.jpg")
            Case "melat1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\mellat\1.jpg")
            Case "melat2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\mellat\2.jpg")
            Case "melat3"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\mellat\3.jpg")
            Case "mehr1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\mehr\1.jpg")
            Case "mehr2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\mehr\2.jpg")
            Case "tejarat1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\tejarat\1.jpg")
            Case "tejarat2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\tejarat\2.jpg")
            Case "sepah1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\sepah\1.jpg")
            Case "sepah2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\sepah\2.jpg")
            Case "sepah3"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\sepah\3.jpg")
            Case "sepah4"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\sepah\4.jpg")
            Case "refah1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\refah\1.jpg")
            Case "refah2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\refah\2.jpg")
            Case "maskan1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\maskan\1.jpg")
            Case "maskan2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\maskan\2.jpg")
            Case "keshavarzi1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\keshavarzi\1.jpg")
            Case "keshavarzi2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\keshavarzi\2.jpg")
            Case "keshavarzi3"
                pic_addres = public_objects.major.pathh("\data\pics\rev\dolati\keshavarzi\3.jpg")
            Case "parsian1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\parsian\1.jpg")
            Case "sanat_va_madan1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\sanat_madan\1.jpg")
            Case "ansar1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\ansar\1.jpg")
            Case "miqat1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\miqat\1.jpg")
            Case "pasargad1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\pasargad\1.jpg")
            Case "pasargad2"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\pasargad\2.jpg")
            Case "postbank1"
                pic_addres = public_objects.major.pathh("\data\pics\rev\private\post_bank\1.jpg")
        End Select
        pic_loader_revv = pic_addres
    End Function
    ''' <summary>
    ''' Lays out the preview report cp as cheque_setting draws the cheque: each field of the editor's panel, loaded from
    ''' the original layout, gives its label the same place, size and font, and the cheque picture fills the panel. A
    ''' cheque with no saved layout keeps the editor's own places.
    ''' </summary>
    Public Function save2dev_cheque_preview(ByVal cheque_name As String, ByVal panell As Panel)
        ' When there is no row, read_chq_sett1 throws and the error is swallowed, so the editor
        ' boxes keep their current places. A failure on a later field leaves the earlier boxes
        ' already updated.
        Try
            read_chq_sett1(cheque_name)
        Catch ex As Exception
        End Try
        ' f and l are parallel arrays: the box and the label at the same index are paired, so both
        ' arrays must keep the same order and length. For example, qalam_khordegi feeds
        ' poshtnevisi at index 3.
        Dim f() As TextBox = {cheque_setting.perferaj, cheque_setting.date_adad, cheque_setting.date_horoof, cheque_setting.qalam_khordegi, cheque_setting.dar_vagh, cheque_setting.price_horoof, cheque_setting.price_adad, cheque_setting.price_toman, cheque_setting.havaleh_kard}
        Dim l() As DevExpress.XtraReports.UI.XRLabel = {cp.perferaj, cp.date_adad, cp.date_horoof, cp.poshtnevisi, cp.darvagh, cp.mablaq_horoof, cp.mablaq_adad, cp.mablaq_toman, cp.havleh}
        For i As Integer = 0 To f.Length - 1
            l(i).Location = f(i).Location
            l(i).Size = f(i).Size
            l(i).Font = f(i).Font
        Next
        ' The preview picture always covers the whole panel from its top-left corner, whatever
        ' size the table holds.
        cp.PictureBox1.Location = New Point(0, 0)
        cp.PictureBox1.Size = panell.Size
        ' An unknown cheque name gives an empty path, File.Exists returns False, and the picture
        ' is left unchanged.
        If IO.File.Exists(pic_loader(cheque_name)) Then cp.PictureBox1.Image = Image.FromFile(pic_loader(cheque_name))
        Return ""
    End Function
    ''' <summary>
    ''' Lays out the printed report chp from the cheque_setting table, as save2dev_cheque does, with the picture's size
    ''' and place from the same row. A cheque with no row keeps the report's places.
    ''' </summary>
    Public Function save2dev_cheque_print(ByVal cheque_name As String, ByVal chp As cheque_print2, ByVal panell As Panel)
        Dim cheque_settingTableAdapter As New zaltatra.cyvoro2TableAdapters.cheque_settingTableAdapter
        Dim cheque_setting As New cyvoro2.cheque_settingDataTable
        cheque_settingTableAdapter.Fillby_name(cheque_setting, cheque_name)
        ' This check stops the Rows(0) reads in object_info and below from throwing when the
        ' cheque has no row.
        If cheque_setting.Rows.Count = 0 Then Return ""
        object_info(3, chp.perferaj, cheque_name)
        object_info(10, chp.date_adad, cheque_name)
        object_info(17, chp.date_horoof, cheque_name)
        object_info(24, chp.poshtnevisi, cheque_name)
        object_info(31, chp.darvagh, cheque_name)
        object_info(38, chp.mablaq_horoof, cheque_name)
        object_info(45, chp.mablaq_adad, cheque_name)
        object_info(52, chp.mablaq_toman, cheque_name)
        object_info(59, chp.havleh, cheque_name)
        ' The picture's x and y come from columns 68 and 69, and its width and height from columns
        ' 66 and 67, the same columns object_info uses.
        chp.PictureBox1.Location = New Point(cheque_setting.Rows(0).Item(68), cheque_setting.Rows(0).Item(69))
        chp.PictureBox1.Size = New Size(cheque_setting.Rows(0).Item(66), cheque_setting.Rows(0).Item(67))
        Return ""
    End Function
    ''' <summary>
    ''' Keeps, per cheque, which fields preview_form prints: one entry a check box of panell (named as the report's
    ''' label), in forms_stt.mdf.
    ''' </summary>
    Public Sub visible_saver(ByVal panell As Panel, ByVal cheque_name As String)
        ' Only the panel's direct children are checked, so a check box inside a nested container
        ' is not saved.
        For Each c As Control In panell.Controls
            ' The entry name is the check box's name and the value is "True" or "False", under a
            ' group of "preview_form_" followed by the cheque name; visible_refresh reads the same
            ' key.
            If TypeOf c Is CheckBox Then public_objects.major.form_stt_saver("preview_form_" & cheque_name, c.Name, CType(c, CheckBox).Checked.ToString, "forms_stt.mdf")
        Next
    End Sub
    ''' <summary>
    ''' Sets panell's check boxes from what visible_saver kept for the cheque (checked when nothing was kept), and shows
    ''' or hides the labels of the same names on both reports.
    ''' </summary>
    Public Sub visible_refresh(ByVal panell As Panel, ByVal cheque_name As String)
        For Each c As Control In panell.Controls
            If Not TypeOf c Is CheckBox Then Continue For
            Dim cb As CheckBox = c
            ' Passing "True" as the fallback makes a field with no saved entry visible. The
            ' converted text must be a valid Boolean string, or CType throws.
            cb.Checked = CType(public_objects.major.form_stt_reader("preview_form_" & cheque_name, cb.Name, "True", "forms_stt.mdf"), Boolean)
            ' Both reports are updated, so the preview and the printout show the same fields.
            For Each r As cheque_print2 In New cheque_print2() {cp, cp_print}
                For Each b As DevExpress.XtraReports.UI.Band In r.Bands
                    For Each x As DevExpress.XtraReports.UI.XRControl In b.Controls
                        ' Only controls directly in each band's Controls collection are compared,
                        ' and a label is shown or hidden only when its name equals the check box's
                        ' name exactly.
                        If x.Name = cb.Name Then x.Visible = cb.Checked
                    Next
                Next
            Next
        Next
    End Sub
End Module
