''' <summary>
''' A dialog that lists, adds and deletes rows through VahedTableAdapter, always passing the flag
''' "d" and refilling Cyvoro.hazineh_moeen after each change. Adding gives the new row the current
''' maximum code plus one. Deleting asks for confirmation, then removes the row matching the code
''' and name boxes. F2 adds, F4 deletes, Up and Down move the binding position, Enter accepts and
''' Escape closes.
''' </summary>
Public Class income_moeen
    Private Sub dell_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If MsgBox("آیا مطمئن هستید میخواهید درآمد انتخاب شده را حذف نمایید؟", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
            ' Val yields 0 for blank or non-numeric text, so an empty code box sends code 0.
            VahedTableAdapter.Delete(Val(moeen_code.Text), moeen_name.Text, "d")
            VahedTableAdapter.Fill(Cyvoro.hazineh_moeen, "d")
        End If
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                ' Checking Enabled first keeps the shortcut from acting when its button is
                ' disabled.
                If Button1.Enabled = False Then Exit Sub
                Button1_Click(sender, e)
            Case Keys.F4
                If OK_Button.Enabled = False Then Exit Sub
                dell_Button_Click(sender, e)
            Case Keys.Up
                VahedBindingSource.Position -= 1
            Case Keys.Enter
                Button2_Click(sender, e)
            Case Keys.Down
                VahedBindingSource.Position += 1
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            VahedTableAdapter.Fill(Cyvoro.hazineh_moeen, "d")
            vahed_box.Focus()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try
        ' ver_sub sits outside the Try, so it still runs when the fill fails.
        ver_sub()
    End Sub
    Public Sub ver_sub()
        ' The arrays pair by index: Button1 and vahed_box both go with PictureBox2, OK_Button with
        ' PictureBox1.
        public_objects.versioning_control(New Control() {Me.Button1, Me.vahed_box, Me.OK_Button}, New PictureBox() {Me.PictureBox2, Me.PictureBox2, Me.PictureBox1})
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            If vahed_box.Text = "" Then
                MsgBox("لطفا نام درآمد را وارد نمایید")
                Exit Sub
            End If
            '''''''''''''' code gozari **********
            Dim code_num As Integer
            ' A null maximum becomes 0, so the first row gets code 1; a maximum of 7 gives 8.
            code_num = VahedTableAdapter.max_num().GetValueOrDefault()
            VahedTableAdapter.Insert(code_num + 1, vahed_box.Text, "d")

            VahedTableAdapter.Fill(Cyvoro.hazineh_moeen, "d")
            ' The box is only cleared when the insert succeeds.
            vahed_box.ResetText()
        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            ' Marking Enter handled keeps the grid from acting on it.
            e.Handled = True
        End If
    End Sub
End Class
