''' <summary>
''' A picker dialog that fills its account list from the bank_info table and copies the chosen
''' account's fields into the info_print form. Picking writes the bank code into info_print's
''' Bank_codeTextBox, and closing the dialog by any route reads it back: a positive code enables
''' Button5 and stores the code in its Tag, otherwise Button5 is disabled. Button3 opens bank_info
''' modally and then reloads the list. Button4 saves the current code, name and account number
''' through the temp writers and shows daste_cheque.
''' </summary>
Public Class bank_list_select
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Val reads only leading digits, so empty or non-numeric text gives 0 and disables the
            ' button, while "12" enables it with Tag "12".
            If Val(My.Forms.info_print.Bank_codeTextBox.Text) > 0 Then
                My.Forms.info_print.Button5.Enabled = True
                My.Forms.info_print.Button5.Tag = My.Forms.info_print.Bank_codeTextBox.Text

            Else
                My.Forms.info_print.Button5.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub bank_info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub bank_info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Bank_infoTableAdapter.Fill(Me.Cyvoro2.bank_info)
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' This runs after the Try, so it happens even when the fill fails.
        public_objects.butt_permission(New Button() {Button3, Button4}, New PictureBox() {Button3_pb, Button4_pb})
    End Sub

    Private Sub closeButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub enterButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The three values are joined with "-", giving for example "A-B-123", while the owner text
        ' below uses two spaces.
        My.Forms.info_print.bank_name_tb.Text = bank_nameLabel1.Text & "-" & shobehLabel1.Text & "-" & acc_numLabel1.Text
        ' FormClosing reads this value, so it must be set before Close.
        My.Forms.info_print.Bank_codeTextBox.Text = bank_codeLabel1.Text
        My.Forms.info_print.acc_owner_tb.Text = Owner_nameLabel1.Text & "  " & acc_numLabel1.Text
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If My.Forms.bank_info.Visible Then My.Forms.bank_info.Close() ' one open from the menu is closed first: ShowDialog refuses a shown form
        My.Forms.bank_info.ShowDialog()
        ' ShowDialog blocks until bank_info closes, so this reload picks up any changes made
        ' there.
        bank_info_Load(sender, e)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Val followed by CStr turns the code into plain number text, so "007" is written as
            ' "7".
            public_objects.major.temp_int_write(CStr(Val(bank_codeLabel1.Text)), public_objects.soft_title)
            public_objects.major.temp_string_write(bank_nameLabel1.Text, public_objects.soft_title)
            public_objects.major.temp_string1_write(acc_numLabel1.Text, public_objects.soft_title)
            My.Forms.daste_cheque.Show()
            My.Forms.daste_cheque.BringToFront()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub
End Class
