''' <summary>
''' Checks a TINYLib hardware dongle and also holds a few unrelated helpers: summing a voucher's
''' debit and credit, persisting font settings, and reading or writing records of a report file. hle
''' connects with the password and special ID that jghjghj loads, so jghjghj must run before any
''' comparison because both fields start as Nothing. hle then reads the serial, data partition and
''' counter, validates the decoded partition, lowers the counter by input_count and writes it back.
''' Each failure shows the sf dialog and records the error code through font_is_bold_write. lr, gx
''' and errr form a character-weighted checksum that hle and hle_e rely on.
''' </summary>
Public Class master
    Dim font_installer_main As New font_installer_ns.jkhtvb
    Dim font_installer_new As New font_installer_ns.jkhtvb
    Dim dongle_password As String
    Dim dongle_special_id As String
    Public Sub jghjghj()
        '============================================
        dongle_password = major.date_from_string("REQyQjF!OEI1QUI0]kUzRkE5NjNDREE3NUFFO[]0]jE=")
        dongle_special_id = major.date_from_string("U01UVlhX][Iw+0k1NkNE")
        '==========================================

    End Sub
    '######################################################################
    Public Function sanad_dasti_sum(ByVal sanad_code As Integer, ByVal bed_control As C1.Win.C1Input.C1TextBox, ByVal bes_control As C1.Win.C1Input.C1TextBox, ByVal dif_control As C1.Win.C1Input.C1TextBox, ByVal taraz_label As Control, ByVal t As Timer) As Object
        ' Sums the debit and credit columns for the voucher through the table adapter, shows both
        ' and their difference, and flags the label, e.g. debit 1500 and credit 1200 give a
        ' difference of 300, so the label turns red with the not-balanced text and the timer
        ' starts.
        Dim d As New cyvoro1TableAdapters.sanad_dasti_goodsTableAdapter
        Dim bed As Long = d.sum_bed(sanad_code)
        Dim bes As Long = d.sum_bes(sanad_code)
        bed_control.Value = bed.ToString
        bes_control.Value = bes.ToString
        dif_control.Value = Math.Round(bed - bes)
        Dim bis As Long = bed - bes
        Select Case bis
            ' Only an exact zero counts as balanced; this is also the only branch that makes the
            ' label visible, and it stops the timer.
            Case 0
                taraz_label.Visible = True
                taraz_label.Text = "سند تراز است"
                taraz_label.BackColor = Color.LightGreen
                t.Stop()
            Case Else
                t.Start()
                taraz_label.Text = "سند تراز نیست"
                taraz_label.BackColor = Color.Red
        End Select
        ' The return value is always an empty string; callers get the results only through the
        ' passed controls.
        Return ""
    End Function
    '///////////////////////////////////////////////////////////////////////////

    Public Function lr(ByVal sh As String) As String
        ' Adds errr's value for each character times the string length, then applies ×3 + 422; for
        ' "a1" (length 2) that is 30×2 + 21×2 = 102, and 102×3 + 422 = 728.
        Dim l As Long = sh.Length
        Dim so As Long
        Dim top As String = ""
        lr = ""
        For so = 1 To l
            top = Mid(sh, so, 1)
            ' Val of the empty starting value is 0. Characters that errr does not map yield "nil",
            ' and Val turns that into 0, so they add nothing.
            lr = Val(lr) + Val(errr(top)) * l
        Next
        so = Val(lr)
        so = so * 3 + 422
        lr = so.ToString
        Return lr
    End Function
    '///////////////////////////////////////////////////////////////////////////

    Public Function gx(ByVal sh As String) As String
        ' Same scheme as lr but weights each character by length + 2 and finishes with ×4 + 382;
        ' for "a1" that is (30 + 21)×4 = 204, and 204×4 + 382 = 1198.
        Dim l As Long = sh.Length
        Dim so As Long
        Dim top As String = ""
        gx = ""
        For so = 1 To l
            top = Mid(sh, so, 1)
            gx = Val(gx) + Val(errr(top)) * (l + 2)
        Next
        so = Val(gx)
        so = so * 4 + 382
        gx = so.ToString
        Return gx
    End Function
    '///////////////////////////////////////////////////////////////////////////

    Public Function font_is_bold_read() As Boolean
        Try
            ' The stored text is converted implicitly to Boolean, so any read error or text that
            ' is not a Boolean falls back to True.
            font_is_bold_read = major.form_stt_reader("font_setting", "font_is_bold", "true", "forms_stt.mdf").ToLower
        Catch ex As Exception
            font_is_bold_read = True
        End Try
    End Function
    '************************************************************
    Public Function font_size_in_pixel_read() As String
        Try
            ' Returns the stored text unchanged, with "0" as the default and as the result of any
            ' failure.
            font_size_in_pixel_read = major.form_stt_reader("font_setting", "font_size_in_pixel", "0", "forms_stt.mdf")
        Catch ex As Exception
            font_size_in_pixel_read = "0"
        End Try
    End Function
    '************************************************************
    Public Sub font_is_bold_write(ByVal font_is_bold As Boolean, ByVal font_size As String)
        Try
            major.form_stt_saver("font_setting", "font_is_bold", font_is_bold.ToString.ToLower, "forms_stt.mdf")
        Catch ex As Exception

        End Try
        ' A separate Try makes the second save run even if the first one throws; both failures are
        ' ignored.
        Try
            major.form_stt_saver("font_setting", "font_size_in_pixel", font_size.ToString, "forms_stt.mdf")
        Catch ex As Exception

        End Try
    End Sub

    '//////////////////////////////////////////////
    Public Function errr(ByVal a As String) As String
        ' Matching is case-insensitive. Digits map to "20"–"29" and letters to "30"–"55". The
        ' empty string maps to a message text, and anything else keeps "nil"; Val reads both of
        ' those as 0.
        errr = "nil"
        a = a.ToLower
        Select Case a
            Case "0"
                errr = "20"
            Case "1"
                errr = "21"
            Case "2"
                errr = "22"
            Case "3"
                errr = "23"
            Case "4"
                errr = "24"
            Case "5"
                errr = "25"
            Case "6"
                errr = "26"
            Case "7"
                errr = "27"
            Case "8"
                errr = "28"
            Case "9"
                errr = "29"
            Case "a"
                errr = "30"
            Case "b"
                errr = "31"
            Case "c"
                errr = "32"
            Case "d"
                errr = "33"
            Case "e"
                errr = "34"
            Case "f"
                errr = "35"
            Case "g"
                errr = "36"
            Case "h"
                errr = "37"
            Case "i"
                errr = "38"
            Case "j"
                errr = "39"
            Case "k"
                errr = "40"
            Case "l"
                errr = "41"
            Case "m"
                errr = "42"
            Case "n"
                errr = "43"
            Case "o"
                errr = "44"
            Case "p"
                errr = "45"
            Case "q"
                errr = "46"
            Case "r"
                errr = "47"
            Case "s"
                errr = "48"
            Case "t"
                errr = "49"
            Case "u"
                errr = "50"
            Case "v"
                errr = "51"
            Case "w"
                errr = "52"
            Case "x"
                errr = "53"
            Case "y"
                errr = "54"
            Case "z"
                errr = "55"
            Case ""
                errr = "سیستم مورد نظر با قفل سازگاری ندارد.لطفا با بخش خدمات شرکت تماس حاصل نمایید"
        End Select
    End Function

    '***************************************************************************************************

    Public Function hle(ByVal input_count As Integer) As Boolean
        Dim zt_serial As String = ""
        Dim zt_serial_code As String = ""
        Dim data_store As String = ""
        Dim counter_store As Integer = 0
        Dim counter_minus As Integer = 0
        Dim counter_max_grace_p As Integer = 0
        ' Failure dialog; its image tells the case apart: p1 for a wrong special ID or empty
        ' serial, p2 for bad partition data or a counter out of range, p3 for connection or
        ' exception errors.
        Dim frms As New sf
        Dim Tiny As TINYLib.Tiny
        Tiny = New TINYLib.Tiny
        Dim o As New olampus_ns.master
        jghjghj()
        ' Resets the recorded status to success before any check, so only a failure below leaves
        ' False stored.
        font_is_bold_write(True, "0")

        Try
            ' A TinyErrCode of 0 after connecting is the only way into the checks; any other code
            ' skips to the p3 handling at the end of the Try.
            Tiny.FirstTinyHID(dongle_password)
            If Tiny.TinyErrCode = 0 Then
                '==============================================================
                If Tiny.GetSpecialIDHID() <> dongle_special_id Then
                    frms.PictureBox1.Image = My.Resources.p1
                    font_is_bold_write(False, Tiny.TinyErrCode.ToString)
                    frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
                    frms.ShowDialog()
                    Return False
                End If
                '==============================================================
                zt_serial = Tiny.GetSerialNumberHID()
                ' Dashes are removed before the emptiness test, so a serial made only of dashes
                ' also fails.
                zt_serial = zt_serial.Replace("-", "")
                If zt_serial = "" Then
                    frms.PictureBox1.Image = My.Resources.p1
                    font_is_bold_write(False, Tiny.TinyErrCode.ToString)
                    frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
                    frms.ShowDialog()
                    Return False
                End If
                ' The checksum of the serial becomes the numeric key passed to every o.pro_yr call
                ' and to o.pro_yr_rev.
                zt_serial_code = lr(zt_serial)
                data_store = ""
                data_store = Tiny.GetDataPartitionHID(0, 255)
                '##################################################################################################
                o.pro_yr(Val(zt_serial_code), 4)
                o.pro_yr(Val(zt_serial_code), 5)
                ' Caps the decrement: values above 9 become 1, so counter 100 with input_count 3
                ' gives 97 but with 12 gives 99. Negative values pass through and raise the
                ' counter.
                If input_count > 9 Then input_count = 1
                counter_minus = input_count
                o.pro_yr(Val(zt_serial_code), 6)
                o.pro_yr(Val(zt_serial_code), 7)
                o.pro_yr(Val(zt_serial_code), 8)
                ' Ceiling used both when clamping before the write and in the final range test.
                counter_max_grace_p = 630
                o.pro_yr(Val(zt_serial_code), 9)
                ' The raw partition is decoded here before it is split and tested for "@".
                data_store = o.date_from_string(data_store)
                o.pro_yr(Val(zt_serial_code), 4)
                o.pro_yr(Val(zt_serial_code), 5)
                counter_store = Tiny.GetCounterHID()
                o.pro_yr(Val(zt_serial_code), 8)
                o.pro_yr(Val(zt_serial_code), 9)
                ' Only computed here; nothing is written to the dongle until the reconnect below
                ' succeeds.
                counter_store = counter_store - counter_minus
                '##################################################################################################
                Dim temp_str As String()
                temp_str = o.string_splitter(data_store)
                ' The decoded partition must contain "@" and split into at least five parts;
                ' otherwise the method disconnects, shows p2 and returns False. Only the first
                ' part is kept.
                If data_store.Contains("@") = False Or temp_str.Length < 5 Then
                    Tiny.DisconnectFromTinyHID()
                    frms.PictureBox1.Image = My.Resources.p2
                    font_is_bold_write(False, Tiny.TinyErrCode.ToString)
                    frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
                    frms.ShowDialog()
                    Return False
                End If
                data_store = temp_str(0)
                '##################################################################################################
                o.pro_yr(Val(zt_serial_code), 4)
                o.pro_yr(Val(zt_serial_code), 5)
                o.pro_yr(Val(zt_serial_code), 6)
                o.pro_yr(Val(zt_serial_code), 7)
                o.pro_yr(Val(zt_serial_code), 8)
                o.pro_yr(Val(zt_serial_code), 9)
                o.pro_yr(Val(zt_serial_code), 10)
                ' Receives the first field of the partition together with the serial checksum.
                o.pro_yr_rev(data_store, zt_serial_code)
                o.pro_yr(Val(zt_serial_code), 2)
                o.pro_yr(Val(zt_serial_code), 9)
                o.pro_yr(Val(zt_serial_code), 10)
                '##################################################################################################
                If input_count = 0 Then
                    Tiny.DisconnectFromTinyHID()
                    hle = True
                    Exit Function
                End If
                o.pro_yr(Val(zt_serial_code), 9)
                o.pro_yr(Val(zt_serial_code), 10)
                ' Disconnects and reconnects, then checks the special ID again before writing the
                ' counter.
                Tiny.DisconnectFromTinyHID()
                Tiny.FirstTinyHID(dongle_password)
                If Tiny.TinyErrCode = 0 Then
                    '==============================================================
                    If Tiny.GetSpecialIDHID() = dongle_special_id Then
                        ' Clamps before writing: below 0 becomes 0, e.g. counter 2 with
                        ' input_count 5 gives −3 and writes 0; above 630 becomes 50.
                        If counter_store < 0 Then counter_store = 0
                        If counter_store > counter_max_grace_p Then counter_store = 50
                        Tiny.SetCounterHID(counter_store)
                    Else
                        frms.PictureBox1.Image = My.Resources.p1
                        font_is_bold_write(False, Tiny.TinyErrCode.ToString)
                        frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
                        frms.ShowDialog()
                        Return False
                    End If
                    '==============================================================
                End If
                ' Reached with a nonzero code if the reconnect or SetCounterHID failed, which
                ' leads to the error message and p3 below. Otherwise the written counter is
                ' published as text, and a counter of exactly 0 still returns True.
                If Tiny.TinyErrCode = 0 Then
                    public_objects.khjhhjfz = counter_store.ToString
                    Tiny.DisconnectFromTinyHID()
                    If counter_store < 0 Or counter_store > counter_max_grace_p Then
                        frms.PictureBox1.Image = My.Resources.p2
                        font_is_bold_write(False, Tiny.TinyErrCode.ToString)
                        frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
                        frms.ShowDialog()
                        Return False
                    End If
                    hle = True
                    Exit Function
                End If
                Tiny.DisconnectFromTinyHID()
                ' Shows the caption prefix followed by the numeric dongle error code.
                MsgBox(error_code_caption & Tiny.TinyErrCode.ToString, vbCritical, "")
                frms.PictureBox1.Image = My.Resources.p3
                font_is_bold_write(False, Tiny.TinyErrCode.ToString)
                frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
                frms.ShowDialog()
                Return False
            End If
            ' Reached only when the first FirstTinyHID returned a nonzero error code.
            frms.PictureBox1.Image = My.Resources.p3
            font_is_bold_write(False, Tiny.TinyErrCode.ToString)
            frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
            frms.ShowDialog()
            hle = False
        Catch ex As Exception
            ' Any exception shows its full text, then the p3 dialog; TinyErrCode is read again
            ' here for the stored status.
            MsgBox(ex.ToString, vbCritical, "")
            frms.PictureBox1.Image = My.Resources.p3
            font_is_bold_write(False, Tiny.TinyErrCode.ToString)
            frms.err_code_Label2.Text = Tiny.TinyErrCode.ToString
            frms.ShowDialog()
            hle = False

        End Try
    End Function

    '===============================================
    Dim error_code_caption As String = "Error code: "

    ''' <summary>
    ''' Uses 200-byte random-access records in the report file. With "w" it stores gx(title) in
    ''' record 1 and gx(gx(title)) in record 5 and returns the title. With "r" it returns "hayyah"
    ''' when record 5 equals gx(record 1), which holds after a "w", and "yokh" otherwise. Any other
    ''' s only opens and closes the file and returns an empty string.
    ''' </summary>
    Public Function hle_e(ByVal s_title As String, ByVal s As String) As String
        Dim first_record As String = ""
        Dim second_record As String = ""
        Dim ss As Integer
        ss = FreeFile()
        Dim file_path As String = Application.StartupPath & "\data\rep\worker_income.rpt"
        FileOpen(ss, file_path, OpenMode.Random, , , 200)
        If s = "w" Then
            first_record = s_title

            FilePut(ss, gx(first_record), 1)
            FilePut(ss, gx(gx(first_record)), 5)
        End If
        If s = "r" Then
            FileGet(ss, first_record, 1)
            FileGet(ss, second_record, 5)
            FileClose(ss)
            If second_record = gx(first_record) Then
                hle_e = "hayyah"
            Else
                hle_e = "yokh"
            End If
        Else
            ' The "w" path also ends here, so the file is closed and the method returns the title
            ' passed in.
            FileClose(ss)
            hle_e = first_record
        End If
    End Function
    Public Function nhgfr() As Integer
        Try
            ' Falls back to 300000 if major.rnd_generator throws.
            nhgfr = major.rnd_generator(100000, 600000)
        Catch ex As Exception
            nhgfr = 300000
        End Try
    End Function
    Public Function hle_e_r(ByVal l As Integer) As String
        Dim record_value As String = ""
        Dim ss As Integer
        Try
            ' Closes file numbers 0 through 200 before opening, which also closes any other file
            ' the program holds under those numbers.
            For ss = 0 To 200
                FileClose(ss)
            Next
        Catch ex As Exception

        End Try
        ss = FreeFile()
        Dim file_path As String = Application.StartupPath & "\data\rep\worker_income.rpt"
        FileOpen(ss, file_path, OpenMode.Random, , , 200)
        ' Reads record l with StringIsFixedLength False, matching how hle_e_w writes it, so the
        ' stored length prefix is honoured.
        FileGet(ss, record_value, l, False)
        FileClose(ss)
        hle_e_r = record_value
    End Function
    Public Function hle_e_w(ByVal va As String, ByVal l As Integer) As String
        Dim record_value As String = ""
        Dim ss As Integer
        Try
            For ss = 0 To 200
                FileClose(ss)
            Next
        Catch ex As Exception

        End Try
        ss = FreeFile()
        Dim file_path As String = Application.StartupPath & "\data\rep\worker_income.rpt"
        FileOpen(ss, file_path, OpenMode.Random, , , 200)
        ' Writes va into record l; the method always returns an empty string because record_value
        ' is never assigned.
        FilePut(ss, va, l, False)
        FileClose(ss)
        hle_e_w = record_value
    End Function
    Public Function hle_ee() As String
        Dim first_record As String = ""
        Dim second_record As String = ""
        Dim ss As Integer
        ss = FreeFile()
        Dim file_path As String = Application.StartupPath & "\data\rep\worker_income.rpt"
        FileOpen(ss, file_path, OpenMode.Random, , , 200)
        '*****************************************************************
        first_record = "17"
        second_record = "760569"

        '*****************************************************************
        FilePut(ss, first_record, 1)
        FilePut(ss, second_record, 5)
        FileClose(ss)
        hle_ee = first_record
    End Function

End Class
