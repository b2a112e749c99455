Namespace public_objects

    ' Dates and numbers: Persian (Solar Hijri) dates written yyyy/mm/dd, amounts with separators and in words.
    Partial Public Module major

        Private ReadOnly persian As New PersianCalendar()

        ' The working date, set by start_values from the clock; until then the clock gives it.
        Private working_date As String = ""

        Private Function persian_text(ByVal d As DateTime) As String
            Return persian.GetYear(d).ToString("0000") & "/" & persian.GetMonth(d).ToString("00") & "/" & persian.GetDayOfMonth(d).ToString("00")
        End Function

        ' The Persian date of today, from the clock.
        Private Function today_persian() As String
            Return persian_text(DateTime.Now)
        End Function

        ' A date yyyy/mm/dd (1 or 2 digit month and day also taken) as a DateTime; throws when it is no date.
        Private Function persian_date(ByVal d As String) As DateTime
            Dim p() As String = d.Trim().Split("/"c)
            If p.Length <> 3 Then Throw New FormatException("تاریخ نادرست: " & d)
            Return persian.ToDateTime(CInt(p(0)), CInt(p(1)), CInt(p(2)), 0, 0, 0, 0)
        End Function

        Public Function current_date_read(ByVal key As String) As String
            If working_date <> "" Then Return working_date
            Return today_persian()
        End Function

        ' True when a date box holds all its digits: yyyy/mm/dd, none of the three left at the prompt 0 (an empty box
        ' reads 0000/00/00).
        Public Function date_mask_is_full(ByVal text As String) As Boolean
            Return System.Text.RegularExpressions.Regex.IsMatch(If(text, ""), "^(?!0000)\d{4}/(?!00)\d{2}/(?!00)\d{2}$")
        End Function

        ' True for a complete, real Persian date; otherwise says which date is wrong and gives False.
        Public Function date_tester(ByVal text As String, ByVal caption As String) As Boolean
            Dim ok As Boolean = date_mask_is_full(text)
            If ok Then
                Dim p() As String = text.Split("/"c)
                Dim y As Integer = CInt(p(0)), m As Integer = CInt(p(1)), d As Integer = CInt(p(2))
                ok = y >= 1 AndAlso y <= 9378 AndAlso m >= 1 AndAlso m <= 12 AndAlso d >= 1 AndAlso d <= persian.GetDaysInMonth(y, m)
            End If
            If Not ok Then MsgBox("کاربر گرامی: تاریخ " & caption & " را بصورت صحیح وارد کنید", MsgBoxStyle.Information, "")
            Return ok
        End Function

        ' A number with thousands separators (12,345,678); text that is no number comes back as it is.
        Public Function format_number(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Dim s As String = v.ToString().Replace(",", "").Trim()
            Dim n As Double
            If Not Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, n) Then Return v.ToString()
            Return n.ToString("#,##0.##", CultureInfo.InvariantCulture)
        End Function

        Private ReadOnly ones() As String = {"", "یک", "دو", "سه", "چهار", "پنج", "شش", "هفت", "هشت", "نه", "ده", "یازده", "دوازده", "سیزده", "چهارده", "پانزده", "شانزده", "هفده", "هجده", "نوزده"}
        Private ReadOnly tens() As String = {"", "", "بیست", "سی", "چهل", "پنجاه", "شصت", "هفتاد", "هشتاد", "نود"}
        Private ReadOnly hundreds() As String = {"", "صد", "دویست", "سیصد", "چهارصد", "پانصد", "ششصد", "هفتصد", "هشتصد", "نهصد"}
        Private ReadOnly scales() As String = {"", " هزار", " میلیون", " میلیارد", " تریلیون"}

        ' 0..999 in words.
        Private Function words_999(ByVal n As Integer) As String
            Dim parts As New List(Of String)
            If n \ 100 > 0 Then parts.Add(hundreds(n \ 100))
            Dim r As Integer = n Mod 100
            If r >= 20 Then
                parts.Add(tens(r \ 10))
                If r Mod 10 > 0 Then parts.Add(ones(r Mod 10))
            ElseIf r > 0 Then
                parts.Add(ones(r))
            End If
            Return String.Join(" و ", parts)
        End Function

        ' An amount in Persian words, for cheques and receipts (2300000 -> دو میلیون و سیصد هزار).
        Public Function Adad(ByVal n As Double) As String
            Dim v As Long = CLng(Math.Floor(Math.Abs(n)))
            If v = 0 Then Return "صفر"
            Dim parts As New List(Of String)
            Dim level As Integer = 0
            While v > 0
                Dim g As Integer = CInt(v Mod 1000)
                If g > 0 Then parts.Insert(0, words_999(g) & scales(level))
                v \= 1000
                level += 1
            End While
            Return If(n < 0, "منفی ", "") & String.Join(" و ", parts)
        End Function

        ' A Persian date plus (or minus) days.
        Public Function date_add(ByVal d As String, ByVal days As Integer) As String
            Return persian_text(persian_date(d).AddDays(days))
        End Function

        ' Two digits: 3 -> 03.
        Public Function zero_adder(ByVal n As Object) As String
            Return CInt(Val(n.ToString())).ToString("00")
        End Function

        ' A Persian date moved by years, months and days (a month end stays inside the shorter month).
        Public Function date_adder_persian(ByVal d As String, ByVal years As Integer, ByVal months As Integer, ByVal days As Integer) As String
            Dim t As DateTime = persian_date(d)
            t = persian.AddYears(t, years)
            t = persian.AddMonths(t, months)
            Return persian_text(t.AddDays(days))
        End Function

        Private ReadOnly months_fa() As String = {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"}

        Public Function month_num_to_persian_name(ByVal m As Integer) As String
            Return months_fa(m - 1)
        End Function

        ' Days from d1 to d2 (positive when d2 is later).
        Public Function date_diff(ByVal d1 As String, ByVal d2 As String) As Object
            Return CInt((persian_date(d2) - persian_date(d1)).TotalDays)
        End Function

        ' A date in words for cheques: 1387/09/12 -> دوازدهم آذر یک هزار و سیصد و هشتاد و هفت.
        Public Function date2text(ByVal d As String) As String
            Dim t As DateTime = persian_date(d)
            Dim day As String = Adad(persian.GetDayOfMonth(t))
            If day.EndsWith("سه") Then
                day = day.Substring(0, day.Length - 2) & "سوم"
            ElseIf day.EndsWith("سی") Then
                day &= " ام"
            Else
                day &= "م"
            End If
            Return day & " " & months_fa(persian.GetMonth(t) - 1) & " " & Adad(persian.GetYear(t))
        End Function
    End Module
End Namespace
