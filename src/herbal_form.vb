''' <summary>
''' Shows a herbal reference table as a searchable list and renders the selected entry as a
''' right-to-left HTML page in the embedded browser. Load fills the table; a selection change,
''' whether from the user or from the search box picking the first match, triggers data_loader.
''' data_loader builds the page from the detail labels, writes it to a file and navigates to it. The
''' can_save flag keeps the page from being built while the table is still filling.
''' </summary>
Public Class herbal_form
    ''' <summary>
    ''' Gate checked by the selection handler; it is true except while Load is filling the table.
    ''' </summary>
    Dim can_save As Boolean = True
    Private Sub herbal_form_Load(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles MyBase.Load
        can_save = False
        ' Any SelectedIndexChanged raised during the fill sees can_save False and skips building
        ' the page.
        Me.HerbalTableAdapter.Fill(Me.Cyvoro_verbal.herbal)
        can_save = True
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Called with 1 before the load and 2 after. The call after the Try runs even when
        ' data_loader throws.
        public_objects.major.show_hide_progress(1)
        Try
            ' An index of -1 means nothing is selected, as after a search with no match, so no
            ' page is built.
            If can_save = True And ListBox1.SelectedIndex > -1 Then
                data_loader()
            End If
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        public_objects.major.show_hide_progress(2)

    End Sub

    ''' <summary>
    ''' Reads the labels' current text, so they must already show the selected row when this runs.
    ''' </summary>
    Sub data_loader()
        Dim html_str, html_end, color_code2, color_code1, basic_tag1, basic_tag2 As String
        Dim color_id As Integer
        Dim font_face_god As String

        '///////////////////////////////////////////////
        color_id = &HFF1F497D
        font_face_god = "tahoma"
        Dim font_size_god As String = "2"

        ' The leading quote closes the face value. For &HFF1F497D this yields basic_tag1 = <font
        ' size=2 face="tahoma" color="rgb(31,73,125)">, used for body text.
        color_code1 = """ color=""rgb(" & System.Drawing.Color.FromArgb(color_id).R.ToString()
        color_code1 = color_code1 & "," & System.Drawing.Color.FromArgb(color_id).G.ToString()
        color_code1 = color_code1 & "," & System.Drawing.Color.FromArgb(color_id).B.ToString & ")"">"
        '///////////////////////////////////////////////
        basic_tag1 = "<font size=" & font_size_god & " face=" & """" & font_face_god & color_code1

        color_id = &HFF000000
        font_face_god = "tahoma"
        font_size_god = "3"

        ' For &HFF000000 this gives rgb(0,0,0), so basic_tag2 is a size-3 black tag used for
        ' section headings.
        color_code2 = """ color=""rgb(" & System.Drawing.Color.FromArgb(color_id).R.ToString()
        color_code2 = color_code2 & "," & System.Drawing.Color.FromArgb(color_id).G.ToString()
        color_code2 = color_code2 & "," & System.Drawing.Color.FromArgb(color_id).B.ToString & ")"">"
        '///////////////////////////////////////////////

        basic_tag2 = "<font size=" & font_size_god & " face=" & """" & font_face_god & color_code2

        '///////////////////////////////////////////////////////////////
        color_id = 0
        html_str = _
        "<body  bgcolor=""rgb(" & System.Drawing.Color.FromArgb(color_id).R.ToString()
        html_str = html_str & "," & System.Drawing.Color.FromArgb(color_id).G.ToString()
        html_str = html_str & "," & System.Drawing.Color.FromArgb(color_id).B.ToString & ")"" > "
        ' Each section has a centered heading followed by right-aligned label text. Horizontal
        ' rules separate the five sections.
        html_str = "<div dir=""rtl"" align=""center"">" & basic_tag2 & " کلیات " & " </font></div><div dir=""rtl""  align=""right"" >" & basic_tag1 & kolliatLabel4.Text & "</font></div>"
        html_str = html_str & "<div dir=""rtl""><hr>"
        html_str = html_str & "<div dir=""rtl"" align=""center"">" & basic_tag2 & " ترکیبات شیمیایی " & " </font></div><div dir=""rtl""  align=""right"" >" & basic_tag1 & chimi_tarkibLabel6.Text & "</font></div>"
        html_str = html_str & "<div dir=""rtl""><hr>"
        html_str = html_str & "<div dir=""rtl"" align=""center"">" & basic_tag2 & " خواص دارویی " & " </font></div><div dir=""rtl""  align=""right"" >" & basic_tag1 & khavas_daruLabel7.Text & "</font></div>"
        html_str = html_str & "<div dir=""rtl""><hr>"
        html_str = html_str & "<div dir=""rtl"" align=""center"">" & basic_tag2 & " طرز استفاده  " & " </font></div><div dir=""rtl""  align=""right"" >" & basic_tag1 & tarz_useLabel5.Text & "</font></div>"
        html_str = html_str & "<div dir=""rtl""><hr>"
        html_str = html_str & "<div dir=""rtl"" align=""center"">" & basic_tag2 & " مضرات  " & " </font></div><div dir=""rtl""  align=""right"" >" & basic_tag1 & mozerratLabel8.Text & "</font></div>"

        html_end = html_str & "</body>"
        Try
            ' The page overwrites the same file on every selection. UTF-8 keeps the Persian
            ' headings intact.
            System.IO.File.WriteAllText(Application.StartupPath & "\2.htm", html_end, System.Text.Encoding.UTF8)
            WebBrowser1.Navigate(New Uri(Application.StartupPath & "\2.htm"))

            html_end = ""
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus

        Try
            ' Any failure while switching the input language is ignored.
            public_objects.major.lang_changer_selectable("FA")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' FindString returns -1 when no item starts with the typed text, which clears the
            ' selection.
            ListBox1.SelectedIndex = ListBox1.FindString(TextBox1.Text)
        Catch ex As Exception
        End Try
    End Sub

End Class
