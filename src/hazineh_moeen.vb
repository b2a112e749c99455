''' <summary>
''' A dialog that lists rows for one scope, taken from the form's Tag or "g" when Tag is unset, in
''' Cyvoro.hazineh_moeen. It adds a named row under the next id and deletes the row identified by
''' moeen_code and moeen_name after a Yes/No prompt. Each add or delete refills the table with the
''' same scope, so the grid shows the change. F2, F4, Enter and Escape call the add, delete, OK and
''' close actions.
''' </summary>
Public Class hazineh_moeen

    Private Sub dell_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If MsgBox("آیا مطمئن هستید میخواهید هزینه انتخاب شده را حذف نمایید؟", MsgBoxStyle.YesNo, "") = vbYes Then
            ' The code goes through Val, so blank or non-numeric text becomes 0, and "12abc"
            ' becomes 12.
            VahedTableAdapter.Delete(CInt(Val(moeen_code.Text)), moeen_name.Text, If(Me.Tag IsNot Nothing, Me.Tag.ToString, "g"))
            VahedTableAdapter.Fill(Cyvoro.hazineh_moeen, If(Me.Tag IsNot Nothing, Me.Tag.ToString, "g"))
        End If
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' The shortcut runs only while the button is enabled, so the keyboard obeys the
                ' same enabled state as a mouse click.
                If Button1.Enabled = True Then
                    Call Button1_Click(sender, e)
                    Exit Sub
                End If
            Case Keys.F4
                If OK_Button.Enabled = True Then
                    Call dell_Button_Click(sender, e)
                    Exit Sub
                End If
            Case Keys.Up
                With DataGridView2
                    .Select()
                    .Focus()
                End With
            ' Enter confirms and closes the dialog with an OK result.
            Case Keys.Enter, Keys.Return
                Call Button2_Click(sender, e)
            Case System.Windows.Forms.Keys.Down
                With DataGridView2
                    .Select()
                    .Focus()
                End With
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            VahedTableAdapter.Fill(Cyvoro.hazineh_moeen, If(Me.Tag IsNot Nothing, Me.Tag.ToString, "g"))
            vahed_box.Focus()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' This call sits outside the Try, so it still runs when loading fails.
        ver_sub()
    End Sub
    Sub ver_sub()
        versioning_control({Button1, vahed_box, OK_Button}, {PictureBox2, PictureBox2, PictureBox1})
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any failure is reported, leaving the typed name in place.
        Try
            If vahed_box.Text = "" Then
                MsgBox("لطفا نام هزینه را وارد نمایید")
                Exit Sub
            End If
            ' max_num may return no value. GetValueOrDefault turns that into 0, so an empty table
            ' starts at id 1, and a maximum of 7 gives 8.
            Dim id As Integer = VahedTableAdapter.max_num().GetValueOrDefault()
            VahedTableAdapter.Insert(id + 1, vahed_box.Text, If(Me.Tag IsNot Nothing, Me.Tag.ToString, "g"))
            VahedTableAdapter.Fill(Cyvoro.hazineh_moeen, If(Me.Tag IsNot Nothing, Me.Tag.ToString, "g"))
            vahed_box.ResetText()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is marked handled so the grid does not act on it itself.
            e.Handled = True

        End If
    End Sub
End Class
