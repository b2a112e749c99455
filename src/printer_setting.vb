Public Class printer_setting
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Try
            'جای قرار گیری چک در پرینتر را ذخیره کن
            If right_rb.Checked = True Then
                major.sett_writer2_all(2, "1", "ch_v2010")
            End If
            If center_rb.Checked = True Then
                major.sett_writer2_all(2, "2", "ch_v2010")
            End If
            If left_rb.Checked = True Then
                major.sett_writer2_all(2, "3", "ch_v2010")
            End If
            'تلرانس چاپگر از بالای چک را ذخیره کن
            major.sett_writer2_all(3, up_tolerans.Value.ToString, "ch_v2010")
            'تلرانس چاپگر از رو سمت راست چک را ذخیره کن
            major.sett_writer2_all(4, right_tolerans.Value.ToString, "ch_v2010")

            ' Shown only if every write succeeded; a failure shows its error message instead.
            save_dialoge.ShowDialog()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim place_val As String = major.sett_reader2_all(2, "ch_v2010")
            ' Codes 1, 2 and 3 must match the save handler; any other value keeps the designer
            ' default, centre.
            If place_val = "1" Then
                right_rb.Checked = 1
            ElseIf place_val = "2" Then
                center_rb.Checked = 1
            ElseIf place_val = "3" Then
                left_rb.Checked = 1
            End If

            ' An empty or non-numeric value gives 0; a value outside ±20 throws, and that also
            ' skips loading the right offset.
            up_tolerans.Value = Val(major.sett_reader2_all(3, "ch_v2010"))
            right_tolerans.Value = Val(major.sett_reader2_all(4, "ch_v2010"))
        Catch ex As Exception

        End Try
    End Sub
End Class
