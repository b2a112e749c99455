''' <summary>
''' When the form loads, it shows seven values from max_price (indices 1 to 7) with a Persian unit
''' suffix, and names the current level from line_calc's result in max_Label4.
''' </summary>
Public Class price_limit

    Private Sub price_limit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' Each label takes its value from the same index of max_price. If any step throws, the
            ' rest of the handler is skipped and later labels keep their designer text.
            Label11.Text = major.format_number((max_price(1).ToString)) + " نفر "
            Label22.Text = major.format_number((max_price(2).ToString)) + " نفر"
            Label33.Text = major.format_number((max_price(3).ToString)) + " نفر"
            Label44.Text = major.format_number((max_price(4).ToString)) + " نفر"
            Label55.Text = major.format_number((max_price(5).ToString)) + " نفر"

            Label66.Text = major.format_number((max_price(6).ToString)) + " نفر"
            Label77.Text = major.format_number((max_price(7).ToString)) + " نفر"

            ' Results 1 to 7 map to level names in rising order. Any other value leaves max_Label4
            ' unchanged.
            Select Case line_calc()
                Case 1
                    max_Label4.Text = "سطح پایه"
                Case 2
                    max_Label4.Text = "سطح متوسط"
                Case 3
                    max_Label4.Text = "سطح پیشرفته"
                Case 4
                    max_Label4.Text = "سطح حرفه ای"
                Case 5
                    max_Label4.Text = "سطح سازمانی"
                Case 6
                    max_Label4.Text = "سطح سازمانی پیشرفته"
                Case 7
                    max_Label4.Text = "سطح سازمانی حرفه ای"
            End Select
        Catch ex As Exception

        End Try
    End Sub
End Class
