' Moves cheque layout data between on-screen controls and three per-cheque tables that hold font,
' position and size for each printed field, and maps cheque names to background image paths.
' saver_old writes each of ten text boxes into all three tables at once, applying a different
' geometry transform for each table. The save2dev_*, object_info_* and pic_size_loader_* methods
' do the reverse: they read the first row of one table back onto report labels or form labels. The
' readers share module-level scratch variables and data tables, so a Fillby_name call must run
' before the row-0 reads that follow it, and each field read overwrites the values left by the one
' before. sett_convertor runs a read-then-save pass over every stored cheque setting.
Imports System.IO

Module saver_old
    ''' <summary>
    ''' Scratch values shared by all the reader methods. k and l take a field's stored position, i
    ''' and j its size or the picture's size, and px and py the padding or picture origin. Every
    ''' call overwrites them, so after a layout pass they hold only the last values read.
    ''' </summary>
    Dim i, j, k, l, px, py As Integer
    ''' <summary>
    ''' Vertical and horizontal offsets taken from ch_v2010 settings 3 and 4, each multiplied by 3.6
    ''' and stored as Integer. For example, a stored value of 5 gives 18.
    ''' </summary>
    Dim up_cal, r_cal As Integer
    ''' <summary>
    ''' Font name, size and style code of the field currently being read, later passed to New Font
    ''' and font_info.
    ''' </summary>
    Dim fn As String
    Dim fs As Single
    Dim ft As Integer
    ''' <summary>
    ''' t_chq_sett is filled by cheque name in save2dev_cheque and save2dev_cheque_print. Only row 0
    ''' is read afterwards, both by object_info_old and by the two pic_size_loader variants that use
    ''' this table.
    ''' </summary>
    Dim ta_chq_sett As New cyvoro2TableAdapters.cheque_settingTableAdapter
    Dim t_chq_sett As New cyvoro2.cheque_settingDataTable

    ''' <summary>
    ''' t_chq_print is filled by save2dev_cheque_pre and read from row 0 by object_info_pre and
    ''' pic_size_loader_pre.
    ''' </summary>
    Dim ta_chq_print As New cyvoro2TableAdapters.cheque_setting_printTableAdapter
    Dim t_chq_print As New cyvoro2.cheque_setting_printDataTable

    ''' <summary>
    ''' t_chq_org is filled by read_chq_sett_org_old and read from row 0 by object_info_rev.
    ''' </summary>
    Dim ta_chq_org As New cyvoro2TableAdapters.cheque_setting_orginalTableAdapter
    Dim t_chq_org As New cyvoro2.cheque_setting_orginalDataTable
    ''' <summary>
    ''' Writes font name, style, size, position and size for ten text boxes into the print, setting
    ''' and original tables, keyed by cheque_type. Each box gets three updates, each with its own
    ''' transform, and the final three calls store the panel's picture geometry. The order of the
    ''' updates does not matter, because each call writes only its own field's columns for that
    ''' cheque type.
    ''' </summary>
    Public Function saver_old(ByVal tbperferaj As TextBox, ByVal tbdar_vagh As TextBox, ByVal tbprice_toman As TextBox, ByVal tbprice_horoof As TextBox, ByVal tbprice_adad As TextBox, ByVal tbdate_adad As TextBox, ByVal tbdate_horoof As TextBox, ByVal tbqalam_khordegi As TextBox, ByVal tbhavaleh_kard As TextBox, ByVal tb_desc As TextBox, ByVal panell As Panel, ByVal cheque_type As String)
        Dim adj_x As Integer
        ' These local adapters shadow the module-level fields of the same names, so saver_old
        ' writes through its own instances rather than the ones the reader methods fill.
        Dim ta_chq_sett As New cyvoro2TableAdapters.cheque_settingTableAdapter
        Dim ta_chq_print As New cyvoro2TableAdapters.cheque_setting_printTableAdapter
        Dim ta_chq_org As New cyvoro2TableAdapters.cheque_setting_orginalTableAdapter
        ' Each width sent to the setting table gets adj_plus (8) added, and each height gets adj_x
        ' added. adj_x is set to 0 below, so heights pass through unchanged.
        Dim adj_plus As Integer = 8
        'tbperferaj
        adj_x = 0
        ' Print table: x is shifted by half of (827 minus the panel width), while y, width and
        ' height are passed unchanged. For example, a panel 627 wide gives a shift of 100, so a
        ' box at Left 20 is stored at x 120.
        ta_chq_print.Update_perferaj(tbperferaj.Font.Name, tbperferaj.Font.Style, tbperferaj.Font.Size, ((827 - panell.Width) / 2) + tbperferaj.Left, tbperferaj.Top, tbperferaj.Size.Width, tbperferaj.Size.Height, cheque_type)
        ' Setting table, with the axes swapped. The first coordinate is Top plus half of (827
        ' minus the panel height), and the second is the gap from the box's right edge to the
        ' panel's right edge. Height and width then follow. Worked example: a panel 627x427 and a
        ' box at Left 20, Top 30, size 100x25 give 230, 507, 25 and 108.
        ta_chq_sett.Update_perferaj(tbperferaj.Font.Name, tbperferaj.Font.Style, tbperferaj.Font.Size, ((827 - panell.Height) / 2) + tbperferaj.Top, panell.Width - (tbperferaj.Left + tbperferaj.Width), tbperferaj.Size.Height + adj_x, tbperferaj.Size.Width + adj_plus, cheque_type)
        ' Original table: the raw Location and Size are stored, and object_info_rev later applies
        ' them back without any offset.
        ta_chq_org.Update_perferaj(tbperferaj.Font.Name, tbperferaj.Font.Style, tbperferaj.Font.Size, tbperferaj.Location.X, tbperferaj.Location.Y, tbperferaj.Size.Width, tbperferaj.Size.Height, cheque_type)
        'tbdar_vagh
        ta_chq_print.UpdateQuery_darvagh(tbdar_vagh.Font.Name, tbdar_vagh.Font.Style, tbdar_vagh.Font.Size, ((827 - panell.Width) / 2) + tbdar_vagh.Left, tbdar_vagh.Top, tbdar_vagh.Size.Width, tbdar_vagh.Size.Height, cheque_type)
        ta_chq_sett.UpdateQuery_darvagh(tbdar_vagh.Font.Name, tbdar_vagh.Font.Style, tbdar_vagh.Font.Size, ((827 - panell.Height) / 2) + tbdar_vagh.Top, panell.Width - (tbdar_vagh.Left + tbdar_vagh.Width), tbdar_vagh.Size.Height + adj_x, tbdar_vagh.Size.Width + adj_plus, cheque_type)
        ta_chq_org.UpdateQuery_darvagh(tbdar_vagh.Font.Name, tbdar_vagh.Font.Style, tbdar_vagh.Font.Size, tbdar_vagh.Location.X, tbdar_vagh.Location.Y, tbdar_vagh.Size.Width, tbdar_vagh.Size.Height, cheque_type)
        '-----------------------------------------------------------------------------------------------------
        'tbprice_toman
        ta_chq_print.UpdateQuery_mablaq_toman(tbprice_toman.Font.Name, tbprice_toman.Font.Style, tbprice_toman.Font.Size, ((827 - panell.Width) / 2) + tbprice_toman.Left, tbprice_toman.Top, tbprice_toman.Size.Width, tbprice_toman.Size.Height, cheque_type)
        ta_chq_sett.UpdateQuery_mablaq_toman(tbprice_toman.Font.Name, tbprice_toman.Font.Style, tbprice_toman.Font.Size, ((827 - panell.Height) / 2) + tbprice_toman.Top, panell.Width - (tbprice_toman.Left + tbprice_toman.Width), tbprice_toman.Size.Height + adj_x, tbprice_toman.Size.Width + adj_plus, cheque_type)
        ta_chq_org.UpdateQuery_mablaq_toman(tbprice_toman.Font.Name, tbprice_toman.Font.Style, tbprice_toman.Font.Size, tbprice_toman.Location.X, tbprice_toman.Location.Y, tbprice_toman.Size.Width, tbprice_toman.Size.Height, cheque_type)

        '--------------------------------------------------------------------------------------------------------

        'tbprice_horoof
        ta_chq_print.UpdateQuery_mablaqhoroof(tbprice_horoof.Font.Name, tbprice_horoof.Font.Style, tbprice_horoof.Font.Size, ((827 - panell.Width) / 2) + tbprice_horoof.Left, tbprice_horoof.Top, tbprice_horoof.Size.Width, tbprice_horoof.Size.Height, cheque_type)
        ta_chq_sett.UpdateQuery_mablaqhoroof(tbprice_horoof.Font.Name, tbprice_horoof.Font.Style, tbprice_horoof.Font.Size, ((827 - panell.Height) / 2) + tbprice_horoof.Top, panell.Width - (tbprice_horoof.Left + tbprice_horoof.Width), tbprice_horoof.Size.Height + adj_x, tbprice_horoof.Size.Width + adj_plus, cheque_type)
        ta_chq_org.UpdateQuery_mablaqhoroof(tbprice_horoof.Font.Name, tbprice_horoof.Font.Style, tbprice_horoof.Font.Size, tbprice_horoof.Location.X, tbprice_horoof.Location.Y, tbprice_horoof.Size.Width, tbprice_horoof.Size.Height, cheque_type)
        '--------------------------------------------------------------------------------------------------

        'tbprice_adad
        ta_chq_print.UpdateQuery_mablaq_adad(tbprice_adad.Font.Name, tbprice_adad.Font.Style, tbprice_adad.Font.Size, ((827 - panell.Width) / 2) + tbprice_adad.Left, tbprice_adad.Top, tbprice_adad.Size.Width, tbprice_adad.Size.Height, cheque_type)
        ta_chq_sett.UpdateQuery_mablaq_adad(tbprice_adad.Font.Name, tbprice_adad.Font.Style, tbprice_adad.Font.Size, ((827 - panell.Height) / 2) + tbprice_adad.Top, panell.Width - (tbprice_adad.Left + tbprice_adad.Width), tbprice_adad.Size.Height + adj_x, tbprice_adad.Size.Width + adj_plus, cheque_type)
        ta_chq_org.UpdateQuery_mablaq_adad(tbprice_adad.Font.Name, tbprice_adad.Font.Style, tbprice_adad.Font.Size, tbprice_adad.Location.X, tbprice_adad.Location.Y, tbprice_adad.Size.Width, tbprice_adad.Size.Height, cheque_type)
        '-----------------------------------------------------------------------------------------------------

        'tbdate_adad
        ta_chq_print.Update_date_adad(tbdate_adad.Font.Name, tbdate_adad.Font.Style, tbdate_adad.Font.Size, ((827 - panell.Width) / 2) + tbdate_adad.Left, tbdate_adad.Top, tbdate_adad.Size.Width, tbdate_adad.Size.Height, cheque_type)
        ta_chq_sett.Update_date_adad(tbdate_adad.Font.Name, tbdate_adad.Font.Style, tbdate_adad.Font.Size, ((827 - panell.Height) / 2) + tbdate_adad.Top, panell.Width - (tbdate_adad.Left + tbdate_adad.Width), tbdate_adad.Size.Height + adj_x, tbdate_adad.Size.Width + adj_plus, cheque_type)
        ta_chq_org.Update_date_adad(tbdate_adad.Font.Name, tbdate_adad.Font.Style, tbdate_adad.Font.Size, tbdate_adad.Location.X, tbdate_adad.Location.Y, tbdate_adad.Size.Width, tbdate_adad.Size.Height, cheque_type)
        '-----------------------------------------------------------------------------------------------------

        'tbdate_horoof
        ta_chq_print.Update_date_horoof(tbdate_horoof.Font.Name, tbdate_horoof.Font.Style, tbdate_horoof.Font.Size, ((827 - panell.Width) / 2) + tbdate_horoof.Left, tbdate_horoof.Top, tbdate_horoof.Size.Width, tbdate_horoof.Size.Height, cheque_type)
        ta_chq_sett.Update_date_horoof(tbdate_horoof.Font.Name, tbdate_horoof.Font.Style, tbdate_horoof.Font.Size, ((827 - panell.Height) / 2) + tbdate_horoof.Top, panell.Width - (tbdate_horoof.Left + tbdate_horoof.Width), tbdate_horoof.Size.Height + adj_x, tbdate_horoof.Size.Width + adj_plus, cheque_type)
        ta_chq_org.Update_date_horoof(tbdate_horoof.Font.Name, tbdate_horoof.Font.Style, tbdate_horoof.Font.Size, tbdate_horoof.Location.X, tbdate_horoof.Location.Y, tbdate_horoof.Size.Width, tbdate_horoof.Size.Height, cheque_type)
        '------------------------------------------------------------------------------------------------------

        'tbqalam_khordegi
        ta_chq_print.Update_qalamkhordegi(tbqalam_khordegi.Font.Name, tbqalam_khordegi.Font.Style, tbqalam_khordegi.Font.Size, ((827 - panell.Width) / 2) + tbqalam_khordegi.Left, tbqalam_khordegi.Top, tbqalam_khordegi.Size.Width, tbqalam_khordegi.Size.Height, cheque_type)
        ta_chq_sett.Update_qalamkhordegi(tbqalam_khordegi.Font.Name, tbqalam_khordegi.Font.Style, tbqalam_khordegi.Font.Size, ((827 - panell.Height) / 2) + tbqalam_khordegi.Top, panell.Width - (tbqalam_khordegi.Left + tbqalam_khordegi.Width), tbqalam_khordegi.Size.Height + adj_x, tbqalam_khordegi.Size.Width + adj_plus, cheque_type)
        ta_chq_org.Update_qalamkhordegi(tbqalam_khordegi.Font.Name, tbqalam_khordegi.Font.Style, tbqalam_khordegi.Font.Size, tbqalam_khordegi.Location.X, tbqalam_khordegi.Location.Y, tbqalam_khordegi.Size.Width, tbqalam_khordegi.Size.Height, cheque_type)
        '---------------------------------------------------------------------------------------------------

        'tbhavaleh_kard
        ta_chq_print.UpdateQuery_havaleh_kard(tbhavaleh_kard.Font.Name, tbhavaleh_kard.Font.Style, tbhavaleh_kard.Font.Size, ((827 - panell.Width) / 2) + tbhavaleh_kard.Left, tbhavaleh_kard.Top, tbhavaleh_kard.Size.Width, tbhavaleh_kard.Size.Height, cheque_type)
        ta_chq_sett.UpdateQuery_havaleh_kard(tbhavaleh_kard.Font.Name, tbhavaleh_kard.Font.Style, tbhavaleh_kard.Font.Size, ((827 - panell.Height) / 2) + tbhavaleh_kard.Top, panell.Width - (tbhavaleh_kard.Left + tbhavaleh_kard.Width), tbhavaleh_kard.Size.Height + adj_x, tbhavaleh_kard.Size.Width + adj_plus, cheque_type)
        ta_chq_org.UpdateQuery_havaleh_kard(tbhavaleh_kard.Font.Name, tbhavaleh_kard.Font.Style, tbhavaleh_kard.Font.Size, tbhavaleh_kard.Location.X, tbhavaleh_kard.Location.Y, tbhavaleh_kard.Size.Width, tbhavaleh_kard.Size.Height, cheque_type)
        '------------------------------------------------------------------------------------------------------

        'tb_desc

        ta_chq_print.UpdateQuery_desc(tb_desc.Font.Name, tb_desc.Font.Style, tb_desc.Font.Size, ((827 - panell.Width) / 2) + tb_desc.Left, tb_desc.Top, tb_desc.Size.Width, tb_desc.Size.Height, cheque_type)
        ta_chq_sett.UpdateQuery_desc(tb_desc.Font.Name, tb_desc.Font.Style, tb_desc.Font.Size, ((827 - panell.Height) / 2) + tb_desc.Top, panell.Width - (tb_desc.Left + tb_desc.Width), tb_desc.Size.Height + adj_x, tb_desc.Size.Width + adj_plus, cheque_type)
        ta_chq_org.UpdateQuery_desc(tb_desc.Font.Name, tb_desc.Font.Style, tb_desc.Font.Size, tb_desc.Location.X, tb_desc.Location.Y, tb_desc.Size.Width, tb_desc.Size.Height, cheque_type)

        ' Picture rows. Print gets width, height, x = (827 − width)/2 and y 0. Setting gets height
        ' and width in swapped order, with x = (827 − height)/2. Original gets the plain size at
        ' 0,0. For example, a panel 627x427 gives 100 for print and 200 for setting.
        ta_chq_print.UpdateQuery_picture(panell.Width, panell.Height, ((827 - panell.Width) / 2), 0, cheque_type)
        ta_chq_sett.UpdateQuery_picture(panell.Height, panell.Width, ((827 - panell.Height) / 2), 0, cheque_type)
        ta_chq_org.UpdateQuery_picture(panell.Width, panell.Height, 0, 0, cheque_type)
    End Function
    ''' <summary>
    ''' Maps the stored style code: 1 Bold, 2 Italic, 3 Regular, 4 Underline, 5 Underline. Any other
    ''' code falls through and returns the default FontStyle value, which is Regular. Only a single
    ''' style can come back.
    ''' </summary>
    Public Function font_info(ByVal font_style As Integer) As FontStyle
        ' Codes 1, 2 and 4 return the FontStyle member whose integer value equals the code, so a
        ' style saved as that integer reads back unchanged.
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
    ''' Lays one report label out from row 0 of t_chq_sett. It reads seven consecutive columns
    ''' starting at a1: font name, style code, font size, x, y, width and height. For example, a1 =
    ''' 3 reads columns 3 through 9. It then adds the ch_v2010 offsets and applies padding according
    ''' to the alignment mode.
    ''' </summary>
    Private Function object_info_old(ByVal a1 As Integer, ByVal tb As DevExpress.XtraReports.UI.XRLabel, ByVal cheque_name As String)
        ' Rows(0) requires that Fillby_name has already filled t_chq_sett with a row for this
        ' cheque. If the name matched nothing, this line throws.
        fn = t_chq_sett.Rows(0).Item(a1).ToString
        ft = Val(t_chq_sett.Rows(0).Item(a1 + 1))
        fs = Val(t_chq_sett.Rows(0).Item(a1 + 2))
        ' Position and size cells are assigned straight to Integer variables, so a null cell in
        ' any of them throws here instead of defaulting.
        k = t_chq_sett.Rows(0).Item(a1 + 3)
        l = t_chq_sett.Rows(0).Item(a1 + 4)
        i = t_chq_sett.Rows(0).Item(a1 + 5)
        j = t_chq_sett.Rows(0).Item(a1 + 6)

        ' px and py come from the picture origin columns, which are the same values
        ' pic_size_loader uses as the picture's location.
        px = t_chq_sett.Rows(0).Item(68) ' padding
        py = t_chq_sett.Rows(0).Item(69) ' padding
        tb.Size = New Size(i, j)
        tb.Font = New Font(fn, fs, font_info(ft))
        ' The vertical offset is added to y and the horizontal offset to x in every alignment
        ' mode. For example, l = 40 with a stored setting of 5 gives y = 58.
        up_cal = Val(major.sett_reader2_all(3, "ch_v2010")) * 3.6
        r_cal = Val(major.sett_reader2_all(4, "ch_v2010")) * 3.6
        ' Setting 2 chooses how padding applies to x. With k = 100, px = 10 and r_cal = 18, mode
        ' "1" gives 128, mode "2" gives 118 and mode "3" gives 108. Any other value leaves the
        ' label's location as it was.
        Select Case (major.sett_reader2_all(2, "ch_v2010"))
            Case "1"
                tb.Location = New Point(k + px + r_cal, l + up_cal)
            Case "2"
                tb.Location = New Point(k + r_cal, l + up_cal)
            Case "3"
                tb.Location = New Point(k - px + r_cal, l + up_cal)
        End Select
        ' Callers ignore this empty-string result; the method's only effect is on the label passed
        ' in and on the module-level scratch values.
        Return ""

    End Function
    ''' <summary>
    ''' Places cp's PictureBox1 from row 0 of t_chq_sett: origin from columns 68/69 and size from
    ''' 66/67. It depends on save2dev_cheque having filled the table first.
    ''' </summary>
    Public Sub pic_size_loader(ByVal cheque_name As String)

        px = t_chq_sett.Rows(0).Item(68)
        py = t_chq_sett.Rows(0).Item(69)
        i = t_chq_sett.Rows(0).Item(66)
        j = t_chq_sett.Rows(0).Item(67)
        cp.PictureBox1.Location = New Point(px, py)
        cp.PictureBox1.Size = New Size(i, j)

    End Sub
    ''' <summary>
    ''' Fills t_chq_sett by name, then lays out ten labels of a cheque_print2 report. The field
    ''' blocks start at columns 3, 10, 17 and so on, seven apart up to 59. The block after 59 would
    ''' start at 66, which holds the picture size and origin, so the desc_label block starts at 70
    ''' instead. The picture is placed last.
    ''' </summary>
    Private Function save2dev_cheque(ByVal cheque_name As String, ByVal chp As cheque_print2)
        ta_chq_sett.Fillby_name(t_chq_sett, cheque_name)
        object_info_old(3, chp.perferaj, cheque_name)
        object_info_old(10, chp.date_adad, cheque_name)
        object_info_old(17, chp.date_horoof, cheque_name)
        object_info_old(24, chp.poshtnevisi, cheque_name)
        object_info_old(31, chp.darvagh, cheque_name)
        object_info_old(38, chp.mablaq_horoof, cheque_name)
        object_info_old(45, chp.mablaq_adad, cheque_name)
        object_info_old(52, chp.mablaq_toman, cheque_name)
        object_info_old(59, chp.havleh, cheque_name)
        object_info_old(70, chp.desc_label, cheque_name)

        pic_size_loader(cheque_name)
        Return ""
    End Function
#Region "print"
    ''' <summary>
    ''' Same as pic_size_loader, but it targets cp_print's PictureBox1. It depends on
    ''' save2dev_cheque_print having filled t_chq_print's sibling table t_chq_sett.
    ''' </summary>
    Public Sub pic_size_loader_print(ByVal cheque_name As String)

        px = t_chq_sett.Rows(0).Item(68)
        py = t_chq_sett.Rows(0).Item(69)
        i = t_chq_sett.Rows(0).Item(66)
        j = t_chq_sett.Rows(0).Item(67)
        cp_print.PictureBox1.Location = New Point(px, py)
        cp_print.PictureBox1.Size = New Size(i, j)

    End Sub
    ''' <summary>
    ''' Same column layout and order as save2dev_cheque, but for a cheque_print report, with the
    ''' picture placed on cp_print.
    ''' </summary>
    Private Function save2dev_cheque_print(ByVal cheque_name As String, ByVal chp As cheque_print)
        ta_chq_sett.Fillby_name(t_chq_sett, cheque_name)

        object_info_old(3, chp.perferaj, cheque_name)
        object_info_old(10, chp.date_adad, cheque_name)
        object_info_old(17, chp.date_horoof, cheque_name)
        object_info_old(24, chp.poshtnevisi, cheque_name)
        object_info_old(31, chp.darvagh, cheque_name)
        object_info_old(38, chp.mablaq_horoof, cheque_name)
        object_info_old(45, chp.mablaq_adad, cheque_name)
        object_info_old(52, chp.mablaq_toman, cheque_name)
        object_info_old(59, chp.havleh, cheque_name)
        object_info_old(70, chp.desc_label, cheque_name)

        pic_size_loader_print(cheque_name)
        Return ""
    End Function
#End Region
#Region "pre"
    ''' <summary>
    ''' Places cp's PictureBox1 from row 0 of t_chq_print, which save2dev_cheque_pre must fill
    ''' first, using the same column positions as the setting table.
    ''' </summary>
    Public Sub pic_size_loader_pre(ByVal cheque_name As String)
        px = t_chq_print.Rows(0).Item(68)
        py = t_chq_print.Rows(0).Item(69)
        i = t_chq_print.Rows(0).Item(66)
        j = t_chq_print.Rows(0).Item(67)
        cp.PictureBox1.Location = New Point(px, py)
        cp.PictureBox1.Size = New Size(i, j)
    End Sub
    ''' <summary>
    ''' Uses the same seven-column block, padding and ch_v2010 offset rules as object_info_old, but
    ''' reads from t_chq_print.
    ''' </summary>
    Private Function object_info_pre(ByVal a1 As Integer, ByVal tb As DevExpress.XtraReports.UI.XRLabel, ByVal cheque_name As String)
        fn = t_chq_print.Rows(0).Item(a1).ToString
        ft = Val(t_chq_print.Rows(0).Item(a1 + 1))
        fs = Val(t_chq_print.Rows(0).Item(a1 + 2))
        k = t_chq_print.Rows(0).Item(a1 + 3)
        l = t_chq_print.Rows(0).Item(a1 + 4)
        i = t_chq_print.Rows(0).Item(a1 + 5)
        j = t_chq_print.Rows(0).Item(a1 + 6)
        px = t_chq_print.Rows(0).Item(68)
        py = t_chq_print.Rows(0).Item(69)
        tb.Size = New Size(i, j)
        tb.Font = New Font(fn, fs, font_info(ft))
        up_cal = Val(major.sett_reader2_all(3, "ch_v2010")) * 3.6
        r_cal = Val(major.sett_reader2_all(4, "ch_v2010")) * 3.6
        Select Case (major.sett_reader2_all(2, "ch_v2010"))
            Case "1"
                tb.Location = New Point(k + px + r_cal, l + up_cal)
            Case "2"
                tb.Location = New Point(k + r_cal, l + up_cal)
            Case "3"
                tb.Location = New Point(k - px + r_cal, l + up_cal)
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Fills t_chq_print by name, then lays out the same ten cheque_print2 labels and the picture
    ''' from the print table instead of the setting table.
    ''' </summary>
    Private Function save2dev_cheque_pre(ByVal cheque_name As String, ByVal chp As cheque_print2)
        ta_chq_print.Fillby_name(t_chq_print, cheque_name)

        object_info_pre(3, chp.perferaj, cheque_name)
        object_info_pre(10, chp.date_adad, cheque_name)
        object_info_pre(17, chp.date_horoof, cheque_name)
        object_info_pre(24, chp.poshtnevisi, cheque_name)
        object_info_pre(31, chp.darvagh, cheque_name)
        object_info_pre(38, chp.mablaq_horoof, cheque_name)
        object_info_pre(45, chp.mablaq_adad, cheque_name)
        object_info_pre(52, chp.mablaq_toman, cheque_name)
        object_info_pre(59, chp.havleh, cheque_name)
        object_info_pre(70, chp.desc_label, cheque_name)
        pic_size_loader_pre(cheque_name)
        Return ""
    End Function
#End Region
#Region "revers"
    ''' <summary>
    ''' Lays one form Label out from row 0 of t_chq_org. The stored position is applied as is, with
    ''' no padding and no ch_v2010 offsets. The picture on cheque_setting is then placed from
    ''' columns 66 to 69.
    ''' </summary>
    Private Function object_info_rev(ByVal a1 As Integer, ByVal tb As Label, ByVal cheque_name As String)
        fn = t_chq_org.Rows(0).Item(a1).ToString

        ft = Val(t_chq_org.Rows(0).Item(a1 + 1))
        fs = Val(t_chq_org.Rows(0).Item(a1 + 2))
        k = t_chq_org.Rows(0).Item(a1 + 3)
        l = t_chq_org.Rows(0).Item(a1 + 4)
        i = t_chq_org.Rows(0).Item(a1 + 5)
        j = t_chq_org.Rows(0).Item(a1 + 6)

        tb.Size = New Size(i, j)
        tb.Font = New Font(fn, fs, font_info(ft))
        tb.Location = New Point(k, l)

        ' Reusing i, j, k and l here replaces the values just applied to the label. The picture
        ' receives the same values on every one of the ten calls, so its final placement does not
        ' depend on which field was read last.
        i = t_chq_org.Rows(0).Item(66)
        j = t_chq_org.Rows(0).Item(67)
        k = t_chq_org.Rows(0).Item(68)
        l = t_chq_org.Rows(0).Item(69)
        cheque_setting.PictureBox.Location = New Point(k, l)
        cheque_setting.PictureBox.Size = New Size(i, j)

        Return ""
    End Function
    ''' <summary>
    ''' Fills t_chq_org for the named cheque and applies its stored layout to the ten labels on
    ''' cheque_setting. sett_convertor calls this before saving each cheque.
    ''' </summary>
    Public Function read_chq_sett_org_old(ByVal cheque_name As String)
        ta_chq_org.Fillby_name(t_chq_org, cheque_name)

        object_info_rev(3, cheque_setting.perferaj, cheque_name)
        object_info_rev(10, cheque_setting.date_adad, cheque_name)
        object_info_rev(17, cheque_setting.date_horoof, cheque_name)
        object_info_rev(24, cheque_setting.poshtnevisi, cheque_name)
        object_info_rev(31, cheque_setting.darvagh, cheque_name)
        object_info_rev(38, cheque_setting.mablaq_horoof, cheque_name)
        object_info_rev(45, cheque_setting.mablaq_adad, cheque_name)
        object_info_rev(52, cheque_setting.mablaq_toman, cheque_name)
        object_info_rev(59, cheque_setting.havleh, cheque_name)
        object_info_rev(70, cheque_setting.desc_label, cheque_name)

        Return ""
    End Function
#End Region
#Region "pic_cloner"
    ''' <summary>
    ''' Copies c over o, deletes c and returns o. If c is absent, nothing changes and o is returned.
    ''' An IOException or UnauthorizedAccessException from the copy or the delete returns c, and if only the delete failed, o
    ''' already holds the copy. Other exceptions are caught and o is returned.
    ''' </summary>
    Public Function pic_clone(ByVal o As String, ByVal c As String) As String
        Dim f_n_name As String = o
        Try
            ' File.Copy is called with overwrite set to True, so an existing o is replaced. If the
            ' copy throws, the delete never runs and c stays where it was.
            If File.Exists(c) Then
                File.Copy(c, o, True)
                File.Delete(c)
            End If
        Catch ex As Exception
            If TypeOf ex Is System.IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException Then f_n_name = c
        End Try
        Return f_n_name
    End Function
#End Region
#Region "pic_loader"
    ''' <summary>
    ''' Looks up the cheque's background image path from a fixed table of cheque names and loads it
    ''' as a Bitmap. It returns Nothing when the file is not on disk.
    ''' </summary>
    Public Function pic_loader_old(ByVal cheq_name As String) As System.Drawing.Bitmap
        Dim fsm As FileStream
        Dim pic As System.Drawing.Bitmap
        Dim path As String = ""
        Dim f_n_name As String = ""
        ' Each name maps to a path relative to the application data folder through major.pathh. An
        ' unlisted name leaves path empty and returns Nothing below. Adding a cheque name means
        ' updating this table and the matching tables in the two functions that follow.
        Select Case cheq_name
            Case "saderat1"
                path = major.pathh("\data\pics\dolati\saderat\1.jpg")
            Case "saderat2"
                path = major.pathh("\data\pics\dolati\saderat\2.jpg")
            Case "t_saderat1"
                path = major.pathh("\data\pics\dolati\tosee_saderat\1.jpg")
                '---------------------------------------------
            Case "melli1"
                path = major.pathh("\data\pics\dolati\melli\1.jpg")
            Case "melli2"
                path = major.pathh("\data\pics\dolati\melli\2.jpg")
            Case "melli3"
                path = major.pathh("\data\pics\dolati\melli\3.jpg")
            Case "melli4"
                path = major.pathh("\data\pics\dolati\melli\4.jpg")
                '-------------------------------------------------------------------
            Case "melat1"
                path = major.pathh("\data\pics\dolati\mellat\1.jpg")
            Case "melat2"
                path = major.pathh("\data\pics\dolati\mellat\2.jpg")
            Case "melat3"
                path = major.pathh("\data\pics\dolati\mellat\3.jpg")
                '-------------------------------------------------------------------
            Case "mehr1"
                path = major.pathh("\data\pics\private\mehr\1.jpg")
            Case "mehr2"
                path = major.pathh("\data\pics\private\mehr\2.jpg")
                '-------------------------------------------------------------------
            Case "tejarat1"
                path = major.pathh("\data\pics\dolati\tejarat\1.jpg")
            Case "tejarat2"
                path = major.pathh("\data\pics\dolati\tejarat\2.jpg")
                '-------------------------------------------------------------------
            Case "sepah1"
                path = major.pathh("\data\pics\dolati\sepah\1.jpg")
            Case "sepah2"
                path = major.pathh("\data\pics\dolati\sepah\2.jpg")
            Case "sepah3"
                path = major.pathh("\data\pics\dolati\sepah\3.jpg")
            Case "sepah4"
                path = major.pathh("\data\pics\dolati\sepah\4.jpg")
            Case "sepah5"
                path = major.pathh("\data\pics\dolati\sepah\5.jpg")
                '-------------------------------------------------------------------
            Case "refah1"
                path = major.pathh("\data\pics\dolati\refah\1.jpg")
            Case "refah2"
                path = major.pathh("\data\pics\dolati\refah\2.jpg")
                '-------------------------------------------------------------------
            Case "maskan1"
                path = major.pathh("\data\pics\dolati\maskan\1.jpg")
            Case "maskan2"
                path = major.pathh("\data\pics\dolati\maskan\2.jpg")
                '-------------------------------------------------------------------
            Case "keshavarzi1"
                path = major.pathh("\data\pics\dolati\keshavarzi\1.jpg")
            Case "keshavarzi2"
                path = major.pathh("\data\pics\dolati\keshavarzi\2.jpg")
            Case "keshavarzi3"
                path = major.pathh("\data\pics\dolati\keshavarzi\3.jpg")
                '-------------------------------------------------------------------
            Case "d1"
                path = major.pathh("\data\pics\dolati\d1\1.jpg")
            Case "d2"
                path = major.pathh("\data\pics\dolati\d2\1.jpg")
                '-------------------------------------------------------------------
            Case "parsian1"
                path = major.pathh("\data\pics\private\parsian\1.jpg")
                '-------------------------------------------------------------------
            Case "sanat_va_madan1"
                path = major.pathh("\data\pics\private\sanat_madan\1.jpg")
                '-------------------------------------------------------------------
            Case "ansar1"
                path = major.pathh("\data\pics\private\ansar\1.jpg")
                '-------------------------------------------------------------------
            Case "miqat1"
                path = major.pathh("\data\pics\private\miqat\1.jpg")
            Case "pasargad1"
                path = major.pathh("\data\pics\private\pasargad\1.jpg")
            Case "pasargad2"
                path = major.pathh("\data\pics\private\pasargad\2.jpg")
                '-------------------------------------------------------------------
            Case "postbank1"
                path = major.pathh("\data\pics\private\post_bank\1.jpg")
            Case "p1"
                path = major.pathh("\data\pics\private\p1\1.jpg")
            Case "p2"
                path = major.pathh("\data\pics\private\p2\1.jpg")
        End Select
        If File.Exists(path) Then
            ' The file is opened read-only, and the Finally block closes the stream whether or not
            ' decoding throws.
            fsm = New FileStream(path, FileMode.Open, FileAccess.Read)
            Try
                pic = System.Drawing.Bitmap.FromStream(fsm)
            Finally
                fsm.Close()
            End Try
        Else
            ' Callers must handle Nothing here, since both an unknown name and a missing file end
            ' up on this branch.
            pic = Nothing
        End If


        Return pic
    End Function
    ''' <summary>
    ''' Uses the same name-to-path table as pic_loader_old but returns the path itself, without
    ''' checking that the file exists. An unlisted name returns an empty string.
    ''' </summary>
    Public Function pic_loader_pic_name_old(ByVal cheq_name As String) As String
        Dim path As String = ""
        Dim f_n_name As String = ""
        Select Case cheq_name
            Case "saderat1"
                path = major.pathh("\data\pics\dolati\saderat\1.jpg")
            Case "saderat2"
                path = major.pathh("\data\pics\dolati\saderat\2.jpg")
            Case "t_saderat1"
                path = major.pathh("\data\pics\dolati\tosee_saderat\1.jpg")
                '---------------------------------------------
            Case "melli1"
                path = major.pathh("\data\pics\dolati\melli\1.jpg")
            Case "melli2"
                path = major.pathh("\data\pics\dolati\melli\2.jpg")
            Case "melli3"
                path = major.pathh("\data\pics\dolati\melli\3.jpg")
            Case "melli4"
                path = major.pathh("\data\pics\dolati\melli\4.jpg")
                '-------------------------------------------------------------------
            Case "melat1"
                path = major.pathh("\data\pics\dolati\mellat\1.jpg")
            Case "melat2"
                path = major.pathh("\data\pics\dolati\mellat\2.jpg")
            Case "melat3"
                path = major.pathh("\data\pics\dolati\mellat\3.jpg")
                '-------------------------------------------------------------------
            Case "mehr1"
                path = major.pathh("\data\pics\private\mehr\1.jpg")
            Case "mehr2"
                path = major.pathh("\data\pics\private\mehr\2.jpg")
                '-------------------------------------------------------------------
            Case "tejarat1"
                path = major.pathh("\data\pics\dolati\tejarat\1.jpg")
            Case "tejarat2"
                path = major.pathh("\data\pics\dolati\tejarat\2.jpg")
                '-------------------------------------------------------------------
            Case "sepah1"
                path = major.pathh("\data\pics\dolati\sepah\1.jpg")
            Case "sepah2"
                path = major.pathh("\data\pics\dolati\sepah\2.jpg")
            Case "sepah3"
                path = major.pathh("\data\pics\dolati\sepah\3.jpg")
            Case "sepah4"
                path = major.pathh("\data\pics\dolati\sepah\4.jpg")
            Case "sepah5"
                path = major.pathh("\data\pics\dolati\sepah\5.jpg")
                '-------------------------------------------------------------------
            Case "refah1"
                path = major.pathh("\data\pics\dolati\refah\1.jpg")
            Case "refah2"
                path = major.pathh("\data\pics\dolati\refah\2.jpg")
                '-------------------------------------------------------------------
            Case "maskan1"
                path = major.pathh("\data\pics\dolati\maskan\1.jpg")
            Case "maskan2"
                path = major.pathh("\data\pics\dolati\maskan\2.jpg")
                '-------------------------------------------------------------------
            Case "keshavarzi1"
                path = major.pathh("\data\pics\dolati\keshavarzi\1.jpg")
            Case "keshavarzi2"
                path = major.pathh("\data\pics\dolati\keshavarzi\2.jpg")
            Case "keshavarzi3"
                path = major.pathh("\data\pics\dolati\keshavarzi\3.jpg")
                '-------------------------------------------------------------------
            Case "d1"
                path = major.pathh("\data\pics\dolati\d1\1.jpg")
            Case "d2"
                path = major.pathh("\data\pics\dolati\d2\1.jpg")
                '-------------------------------------------------------------------
            Case "parsian1"
                path = major.pathh("\data\pics\private\parsian\1.jpg")
                '-------------------------------------------------------------------
            Case "sanat_va_madan1"
                path = major.pathh("\data\pics\private\sanat_madan\1.jpg")
                '-------------------------------------------------------------------
            Case "ansar1"
                path = major.pathh("\data\pics\private\ansar\1.jpg")
                '-------------------------------------------------------------------
            Case "miqat1"
                path = major.pathh("\data\pics\private\miqat\1.jpg")
            Case "pasargad1"
                path = major.pathh("\data\pics\private\pasargad\1.jpg")
            Case "pasargad2"
                path = major.pathh("\data\pics\private\pasargad\2.jpg")
                '-------------------------------------------------------------------
            Case "postbank1"
                path = major.pathh("\data\pics\private\post_bank\1.jpg")
            Case "p1"
                path = major.pathh("\data\pics\private\p1\1.jpg")
            Case "p2"
                path = major.pathh("\data\pics\private\p2\1.jpg")
        End Select
        f_n_name = path

        Return f_n_name
    End Function
    ''' <summary>
    ''' Covers the same cheque names as pic_loader_pic_name_old, but every path sits under the
    ''' \data\pics\rev\ subtree. No existence check is made.
    ''' </summary>
    Public Function pic_loader_revv_old(ByVal cheq_name As String) As String
        Dim f_n_name As String = ""
        Dim path As String = ""

        Select Case cheq_name
            Case "saderat1"
                path = major.pathh("\data\pics\rev\dolati\saderat\1.jpg")
            Case "saderat2"
                path = major.pathh("\data\pics\rev\dolati\saderat\2.jpg")
            Case "t_saderat1"
                path = major.pathh("\data\pics\rev\dolati\tosee_saderat\1.jpg")
                '---------------------------------------------
            Case "melli1"
                path = major.pathh("\data\pics\rev\dolati\melli\1.jpg")
            Case "melli2"
                path = major.pathh("\data\pics\rev\dolati\melli\2.jpg")
            Case "melli3"
                path = major.pathh("\data\pics\rev\dolati\melli\3.jpg")
            Case "melli4"
                path = major.pathh("\data\pics\rev\dolati\melli\4.jpg")
                '-------------------------------------------------------------------
            Case "melat1"
                path = major.pathh("\data\pics\rev\dolati\mellat\1.jpg")
            Case "melat2"
                path = major.pathh("\data\pics\rev\dolati\mellat\2.jpg")
            Case "melat3"
                path = major.pathh("\data\pics\rev\dolati\mellat\3.jpg")
                '-------------------------------------------------------------------
            Case "mehr1"
                path = major.pathh("\data\pics\rev\private\mehr\1.jpg")
            Case "mehr2"
                path = major.pathh("\data\pics\rev\private\mehr\2.jpg")
                '-------------------------------------------------------------------
            Case "tejarat1"
                path = major.pathh("\data\pics\rev\dolati\tejarat\1.jpg")
            Case "tejarat2"
                path = major.pathh("\data\pics\rev\dolati\tejarat\2.jpg")
                '-------------------------------------------------------------------
            Case "sepah1"
                path = major.pathh("\data\pics\rev\dolati\sepah\1.jpg")
            Case "sepah2"
                path = major.pathh("\data\pics\rev\dolati\sepah\2.jpg")
            Case "sepah3"
                path = major.pathh("\data\pics\rev\dolati\sepah\3.jpg")
            Case "sepah4"
                path = major.pathh("\data\pics\rev\dolati\sepah\4.jpg")
            Case "sepah5"
                path = major.pathh("\data\pics\rev\dolati\sepah\5.jpg")
                '-------------------------------------------------------------------
            Case "refah1"
                path = major.pathh("\data\pics\rev\dolati\refah\1.jpg")
            Case "refah2"
                path = major.pathh("\data\pics\rev\dolati\refah\2.jpg")
                '-------------------------------------------------------------------
            Case "maskan1"
                path = major.pathh("\data\pics\rev\dolati\maskan\1.jpg")
            Case "maskan2"
                path = major.pathh("\data\pics\rev\dolati\maskan\2.jpg")
                '-------------------------------------------------------------------
            Case "keshavarzi1"
                path = major.pathh("\data\pics\rev\dolati\keshavarzi\1.jpg")
            Case "keshavarzi2"
                path = major.pathh("\data\pics\rev\dolati\keshavarzi\2.jpg")
            Case "keshavarzi3"
                path = major.pathh("\data\pics\rev\dolati\keshavarzi\3.jpg")
                '-------------------------------------------------------------------
            Case "d1"
                path = major.pathh("\data\pics\rev\dolati\d1\1.jpg")
            Case "d2"
                path = major.pathh("\data\pics\rev\dolati\d2\1.jpg")
                '-------------------------------------------------------------------
            Case "parsian1"
                path = major.pathh("\data\pics\rev\private\parsian\1.jpg")
                '-------------------------------------------------------------------
            Case "sanat_va_madan1"
                path = major.pathh("\data\pics\rev\private\sanat_madan\1.jpg")
                '-------------------------------------------------------------------
            Case "ansar1"
                path = major.pathh("\data\pics\rev\private\ansar\1.jpg")
                '-------------------------------------------------------------------
            Case "miqat1"
                path = major.pathh("\data\pics\rev\private\miqat\1.jpg")
            Case "pasargad1"
                path = major.pathh("\data\pics\rev\private\pasargad\1.jpg")
            Case "pasargad2"
                path = major.pathh("\data\pics\rev\private\pasargad\2.jpg")
                '-------------------------------------------------------------------
            Case "postbank1"
                path = major.pathh("\data\pics\rev\private\post_bank\1.jpg")
            Case "p1"
                path = major.pathh("\data\pics\rev\private\p1\1.jpg")
            Case "p2"
                path = major.pathh("\data\pics\rev\private\p2\1.jpg")
        End Select
        f_n_name = path

        Return f_n_name
    End Function
#End Region
#Region "converter"
    ''' <summary>
    ''' Walks every row of the cheque_setting table on the cheque_setting form. For each row it
    ''' loads that cheque's picture and size, applies the original-table layout to the form's
    ''' labels, and saves the result back through saver_data.
    ''' </summary>
    Public Sub sett_convertor()
        Dim x, y As Integer
        Dim chq_counter As Integer
        Dim ta_sett As New zaltatra.cyvoro2TableAdapters.cheque_settingTableAdapter
        ' The form's own adapter fills the form's dataset here, while ta_sett is a separate
        ' instance used only for the picture size queries.
        cheque_setting.Cheque_settingTableAdapter.Fill(cheque_setting.Cyvoro2.cheque_setting)
        ' show_hide_progress is called with 1 before the loop and with 2 once it ends.
        major.show_hide_progress(1)
        Try
            ' Zero rows means no iterations, and only the progress calls run.
            For chq_counter = 0 To cheque_setting.Cyvoro2.cheque_setting.Rows.Count - 1
                ' Moving the binding position is what changes the cheque being processed. Every
                ' lookup in this iteration then uses Label9.Text as the cheque name.
                cheque_setting.ChequesettingBindingSource.Position = chq_counter
                cheque_setting.Text = cheque_setting.Label9.Text
                cheque_setting.PictureBox.Load(pic_loader_pic_name(cheque_setting.Label9.Text))
                ' GetValueOrDefault turns a null size into 0, which makes the panel below
                ' zero-sized on that axis.
                x = ta_sett.pic_size_x(cheque_setting.Label9.Text).GetValueOrDefault
                y = ta_sett.pic_size_y(cheque_setting.Label9.Text).GetValueOrDefault
                ' The panel's width comes from y and its height from x.
                cheque_setting.panel_main.Size = New Size(y, x)
                ' Each value is divided by 3.97 and rounded. For example, y = 794 gives 200.
                cheque_setting.TextEdit1.Text = Math.Round(y / 3.97)
                cheque_setting.TextEdit2.Text = Math.Round(x / 3.97)
                ' The labels must carry the original-table layout before saver_data reads the
                ' panel and writes that cheque's settings.
                read_chq_sett_org_old(cheque_setting.Label9.Text)

                saver_data(cheque_setting.panel_main, cheque_setting.Label9.Text)
                ' DoEvents lets the form process pending messages, such as repaints, between rows.
                Application.DoEvents()
            Next
        Catch ex As Exception
            major.show_hide_progress(2)
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2)

    End Sub
#End Region
End Module
