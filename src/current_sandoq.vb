''' <summary>
''' Lets the user pick a sandoq row from ComboBox1, filled from Cyvoro.sandoq, and stores its number
''' and name through major with soft_title. Button2 stores the pick and opens save_dialoge, while
''' Button1 needs a selection, also shows it on main and closes. Enter and Escape run those two
''' buttons. With no rows, it offers sandoq_info and closes.
''' </summary>
Public Class current_sandoq

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Keeps sandoq_code in step with the selection so Button1 can read the number back,
            ' and any exception here is ignored.
            sandoq_code.Text = ComboBox1.SelectedValue
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            major.sandoq_num_write(ComboBox1.SelectedValue, soft_title)
            major.sandoq_name_write(ComboBox1.Text, soft_title)
            save_dialoge.ShowDialog()

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub current_sandoq_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Key code 13 is Enter and 27 is Escape.
            Case 13
                Button2_Click(sender, e)
            Case 27
                Button1_Click(sender, e)
        End Select
    End Sub

    Private Sub current_sandoq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            SandoqTableAdapter.Fill(Me.Cyvoro.sandoq)
            If Cyvoro.sandoq.Rows.Count = 0 Then
                If MsgBox("کاربر گرامی:در حال حاضر هیچ صندوقی تعریف نشده است.آیا مایلید صندوق های خود را تعریف نمایید؟", MsgBoxStyle.OkCancel, "") = MsgBoxResult.Ok Then
                    sandoq_info.ShowDialog()
                End If
                ' Queued with BeginInvoke so the close runs after Load returns, not inside it.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Else
                ' Starts with nothing selected, so Button1 refuses until the user picks a row.
                ComboBox1.SelectedIndex = -1
            End If
            ComboBox1.Focus()
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If ComboBox1.SelectedIndex = -1 Then
                MsgBox("کاربر گرامی :صندوق پیش فرض راانتخاب ننموده اید", MsgBoxStyle.Information, "")
            Else
                main.selected_sandoq.Text = ComboBox1.Text
                ' Val turns text that is not numeric into 0.
                major.sandoq_num_write(Val(sandoq_code.Text), soft_title)
                major.sandoq_name_write(ComboBox1.Text, soft_title)
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
