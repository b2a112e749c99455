''' <summary>
''' Lets the user arrange nine controls over a loaded picture inside panel_main by moving them with
''' the mouse (through MouseDragging), nudging, resizing and changing their font. Focusing or typing
''' in a control records its name through public_objects.major.selected_object_write under
''' soft_title. The font and spin handlers read that name back to choose which control to change, so
''' a control has to be selected before those edits reach it. On load, the picture and panel size
''' come from the stored settings of the check returned by selected_check_read. Saving hands every
''' control, with the panel and that check's path, to saver.a, can copy a newly chosen picture file,
''' and writes a rotated copy of the picture; the preview fills a cheque_print report with fixed
''' sample data.
''' </summary>
Public Class cheque_setting

    ''' <summary>
    ''' Only price_horoof gets keyboard nudging, one pixel per arrow press. Moving a control changes
    ''' its location, not its size, so its SizeChanged handler does not run and sett_butt stays put
    ''' until the next drag, resize or selection.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles price_horoof.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                price_horoof.Top -= 1
            Case Keys.Down
                price_horoof.Top += 1
            Case Keys.Right
                price_horoof.Left += 1
            Case Keys.Left
                price_horoof.Left -= 1
        End Select
    End Sub

    ''' <summary>
    ''' Val turns the edit value into a number and yields 0 for text that does not start with
    ''' digits. The result is scaled by 3.97 and stored as an integer width: 100 becomes 397, and
    ''' 12.5 becomes 49.625, stored as 50. Any exception is swallowed, so a bad value leaves the
    ''' panel unchanged.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
        Try
            panel_main.Width = Val(TextEdit1.EditValue) * 3.97
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same scaling as the width handler, applied to height: 50 becomes 198.5, which VB
    ''' rounds to the even 198 when storing it as an integer.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        Try
            panel_main.Height = Val(TextEdit2.EditValue) * 3.97
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' ff.Font is loaded from a control by its GotFocus and TextChanged handlers and is read back
    ''' here after ff.ShowDialog returns.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ff.ShowDialog()
        ' The name stored by the last selection picks the control, and a name matching none of the
        ' nine Case labels changes nothing. Height becomes 2.5 times the point size, so a 12-point
        ' font gives a 30-pixel control. That resize fires the control's SizeChanged handler,
        ' which moves sett_butt beside it.
        Select Case public_objects.major.selected_object_read(soft_title)
            Case "date_horoof"
                date_horoof.Font = ff.Font
                date_horoof.Height = Val(ff.Font.Size * 2.5)
            Case "price_horoof"
                price_horoof.Font = ff.Font
                price_horoof.Height = Val(ff.Font.Size * 2.5)
            Case "price_adad"
                price_adad.Font = ff.Font
                price_adad.Height = Val(ff.Font.Size * 2.5)
            Case "price_toman"
                price_toman.Font = ff.Font
                price_toman.Height = Val(ff.Font.Size * 2.5)
            Case "perferaj"
                perferaj.Font = ff.Font
                perferaj.Height = Val(ff.Font.Size * 2.5)
            Case "date_adad"
                date_adad.Font = ff.Font
                date_adad.Height = Val(ff.Font.Size * 2.5)
            Case "dar_vagh"
                dar_vagh.Font = ff.Font
                dar_vagh.Height = Val(ff.Font.Size * 2.5)
            Case "qalam_khordegi"
                qalam_khordegi.Font = ff.Font
                qalam_khordegi.Height = Val(ff.Font.Size * 2.5)
            Case "havaleh_kard"
                havaleh_kard.Font = ff.Font
                havaleh_kard.Height = Val(ff.Font.Size * 2.5)
        End Select
    End Sub


    ''' <summary>
    ''' Loads the chosen file straight into PictureBox. The file is only copied into the check's
    ''' stored picture path when save_butt is pressed later.
    ''' </summary>
    Private Sub pic_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_butt.Click
        Try
            OpenFileDialog1.ShowDialog()
            PictureBox.Load(OpenFileDialog1.FileName)
        Catch ex As Exception
            ' If the dialog or the load throws, FileName is reset to this marker text.
            ' save_butt_Click compares against exactly this string to skip copying the file, so
            ' the two literals must stay identical.
            OpenFileDialog1.FileName = "OpenFileDialog1"
        End Try
      
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object, and the empty string it returns carries
    ''' no information; save_butt_Click ignores it.
    ''' </summary>
    Function sett_saver()
        ' The check path is read once and passed unchanged to all nine saver.a calls, each with
        ' the same panel_main.
        Dim path As String = public_objects.major.selected_check_read(soft_title)
        saver.a(date_horoof, panel_main, path)
        saver.a(price_horoof, panel_main, path)
        saver.a(price_adad, panel_main, path)
        saver.a(price_toman, panel_main, path)
        saver.a(perferaj, panel_main, path)
        saver.a(date_adad, panel_main, path)
        saver.a(dar_vagh, panel_main, path)
        saver.a(qalam_khordegi, panel_main, path)
        saver.a(havaleh_kard, panel_main, path)
        Return ""
    End Function

    ''' <summary>
    ''' Applies the spinner's value as the width of whichever control was last selected. The spinner
    ''' itself was filled with that control's width when the control was selected, so each spin step
    ''' starts from the current size.
    ''' </summary>
    Private Sub widthEdit_Spin(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles widthEdit.Spin
        Select Case public_objects.major.selected_object_read(soft_title)

            Case "date_horoof"
                date_horoof.Width = widthEdit.Value
            Case "price_horoof"
                price_horoof.Width = widthEdit.Value
            Case "price_adad"
                price_adad.Width = widthEdit.Value
            Case "price_toman"
                price_toman.Width = widthEdit.Value
            Case "perferaj"
                perferaj.Width = widthEdit.Value
            Case "date_adad"
                date_adad.Width = widthEdit.Value
            Case "dar_vagh"
                dar_vagh.Width = widthEdit.Value
            Case "qalam_khordegi"
                qalam_khordegi.Width = widthEdit.Value
            Case "havaleh_kard"
                havaleh_kard.Width = widthEdit.Value
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors widthEdit_Spin for height. The resulting SizeChanged keeps sett_butt aligned with
    ''' the control's top-right corner.
    ''' </summary>
    Private Sub hightSpin_Spin(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles hightSpin.Spin
        Select Case public_objects.major.selected_object_read(soft_title)
            Case "date_horoof"
                date_horoof.Height = hightSpin.Value
            Case "price_horoof"
                price_horoof.Height = hightSpin.Value
            Case "price_adad"
                price_adad.Height = hightSpin.Value
            Case "price_toman"
                price_toman.Height = hightSpin.Value
            Case "perferaj"
                perferaj.Height = hightSpin.Value
            Case "date_adad"
                date_adad.Height = hightSpin.Value
            Case "dar_vagh"
                dar_vagh.Height = hightSpin.Value
            Case "qalam_khordegi"
                qalam_khordegi.Height = hightSpin.Value
            Case "havaleh_kard"
                havaleh_kard.Height = hightSpin.Value
        End Select
    End Sub

#Region "MouseMove"
    ''' <summary>
    ''' Every MouseMove handler in this region first hands the event and its own control to
    ''' MouseDragging. Then, only while the left button is held, it places sett_butt 5 pixels past
    ''' the control's right edge at the same top. For example, Left 100 and Width 80 put sett_butt
    ''' at X 185.
    ''' </summary>
    Private Sub price_horoof_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles price_horoof.MouseMove
        public_objects.major.MouseDragging(e, price_horoof)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Uses the control's position after MouseDragging has run, so the button follows the
            ' control's latest location.
            sett_butt.Location = New Point(price_horoof.Left + price_horoof.Width + 5, price_horoof.Top)

        End If
    End Sub
    Private Sub date_horoof_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles date_horoof.MouseMove
        public_objects.major.MouseDragging(e, date_horoof)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(date_horoof.Left + date_horoof.Width + 5, date_horoof.Top)
        End If
    End Sub
    Private Sub price_adad_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles price_adad.MouseMove
        public_objects.major.MouseDragging(e, price_adad)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(price_adad.Left + price_adad.Width + 5, price_adad.Top)
        End If
    End Sub
    Private Sub price_toman_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles price_toman.MouseMove
        public_objects.major.MouseDragging(e, price_toman)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(price_toman.Left + price_toman.Width + 5, price_toman.Top)
        End If
    End Sub
    Private Sub perferaj_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles perferaj.MouseMove
        public_objects.major.MouseDragging(e, perferaj)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(perferaj.Left + perferaj.Width + 5, perferaj.Top)
        End If
    End Sub
    Private Sub date_adad_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles date_adad.MouseMove
        public_objects.major.MouseDragging(e, date_adad)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(date_adad.Left + date_adad.Width + 5, date_adad.Top)
        End If
    End Sub
    Private Sub dar_vagh_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dar_vagh.MouseMove
        public_objects.major.MouseDragging(e, dar_vagh)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(dar_vagh.Left + dar_vagh.Width + 5, dar_vagh.Top)
        End If
    End Sub
    Private Sub qalam_khordegi_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles qalam_khordegi.MouseMove
        public_objects.major.MouseDragging(e, qalam_khordegi)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(qalam_khordegi.Left + qalam_khordegi.Width + 5, qalam_khordegi.Top)
        End If
    End Sub
    Private Sub havaleh_kardMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles havaleh_kard.MouseMove
        public_objects.major.MouseDragging(e, havaleh_kard)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            sett_butt.Location = New Point(havaleh_kard.Left + havaleh_kard.Width + 5, havaleh_kard.Top)
        End If
    End Sub
#End Region

#Region "SizeChanged"
    ''' <summary>
    ''' Any of the nine controls that changes size pulls sett_butt beside itself, whether or not it
    ''' is the selected one. Size changes from the spinners, the font handler or the designer all
    ''' pass through here.
    ''' </summary>
    Private Sub price_horoofsizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles price_horoof.SizeChanged
        sett_butt.Location = New Point(price_horoof.Left + price_horoof.Width + 5, price_horoof.Top)
    End Sub
    Private Sub date_horoof_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles date_horoof.SizeChanged
        sett_butt.Location = New Point(date_horoof.Left + date_horoof.Width + 5, date_horoof.Top)
    End Sub
    Private Sub price_adad_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles price_adad.SizeChanged
        sett_butt.Location = New Point(price_adad.Left + price_adad.Width + 5, price_adad.Top)
    End Sub
    Private Sub price_toman_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles price_toman.SizeChanged
        sett_butt.Location = New Point(price_toman.Left + price_toman.Width + 5, price_toman.Top)
    End Sub
    Private Sub perferaj_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perferaj.SizeChanged
        sett_butt.Location = New Point(perferaj.Left + perferaj.Width + 5, perferaj.Top)
    End Sub
    Private Sub date_adad_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles date_adad.SizeChanged
        sett_butt.Location = New Point(date_adad.Left + date_adad.Width + 5, date_adad.Top)
    End Sub
    Private Sub dar_vagh_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dar_vagh.SizeChanged
        sett_butt.Location = New Point(dar_vagh.Left + dar_vagh.Width + 5, dar_vagh.Top)
    End Sub
    Private Sub qalam_khordegi_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qalam_khordegi.SizeChanged
        sett_butt.Location = New Point(qalam_khordegi.Left + qalam_khordegi.Width + 5, qalam_khordegi.Top)

    End Sub
    Private Sub havaleh_kard_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles havaleh_kard.SizeChanged
        sett_butt.Location = New Point(havaleh_kard.Left + havaleh_kard.Width + 5, havaleh_kard.Top)

    End Sub
#End Region

#Region "GotFocus"
    ''' <summary>
    ''' Selecting a control tints it Beige and copies its width, height and font into widthEdit,
    ''' hightSpin and ff, so later edits start from its current values. It then moves sett_butt
    ''' beside it and stores its name, which is the string the Select Case blocks match against.
    ''' </summary>
    Private Sub date_horoof_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date_horoof.GotFocus
        date_horoof.BackColor = Color.Beige
        widthEdit.Value = date_horoof.Width
        hightSpin.Value = date_horoof.Height
        ff.Font = date_horoof.Font
        sett_butt.Location = New Point(date_horoof.Left + date_horoof.Width + 5, date_horoof.Top)
        ' The stored name must match the Case labels in SimpleButton1_Click, widthEdit_Spin and
        ' hightSpin_Spin exactly; otherwise later edits to this control are silently ignored.
        public_objects.major.selected_object_write("date_horoof", soft_title)
    End Sub
    Private Sub price_horoof_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles price_horoof.GotFocus
        price_horoof.BackColor = Color.Beige
        widthEdit.Value = price_horoof.Width
        hightSpin.Value = price_horoof.Height
        ff.Font = price_horoof.Font
        sett_butt.Location = New Point(price_horoof.Left + price_horoof.Width + 5, price_horoof.Top)
        public_objects.major.selected_object_write("price_horoof", soft_title)
    End Sub
    Private Sub price_adad_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles price_adad.GotFocus
        price_adad.BackColor = Color.Beige
        widthEdit.Value = price_adad.Width
        hightSpin.Value = price_adad.Height
        ff.Font = price_adad.Font
        sett_butt.Location = New Point(price_adad.Left + price_adad.Width + 5, price_adad.Top)
        public_objects.major.selected_object_write("price_adad", soft_title)
    End Sub
    Private Sub price_toman_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles price_toman.GotFocus
        price_toman.BackColor = Color.Beige
        widthEdit.Value = price_toman.Width
        hightSpin.Value = price_toman.Height
        ff.Font = price_toman.Font
        sett_butt.Location = New Point(price_toman.Left + price_toman.Width + 5, price_toman.Top)
        public_objects.major.selected_object_write("price_toman", soft_title)
    End Sub
    Private Sub perferaj_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles perferaj.GotFocus
        perferaj.BackColor = Color.Beige
        widthEdit.Value = perferaj.Width
        hightSpin.Value = perferaj.Height
        ff.Font = perferaj.Font
        sett_butt.Location = New Point(perferaj.Left + perferaj.Width + 5, perferaj.Top)
        public_objects.major.selected_object_write("perferaj", soft_title)
    End Sub
    Private Sub date_adad_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date_adad.GotFocus
        date_adad.BackColor = Color.Beige
        widthEdit.Value = date_adad.Width
        hightSpin.Value = date_adad.Height
        ff.Font = date_adad.Font
        sett_butt.Location = New Point(date_adad.Left + date_adad.Width + 5, date_adad.Top)
        public_objects.major.selected_object_write("date_adad", soft_title)
    End Sub
    Private Sub dar_vagh_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dar_vagh.GotFocus
        dar_vagh.BackColor = Color.Beige
        widthEdit.Value = dar_vagh.Width
        hightSpin.Value = dar_vagh.Height
        ff.Font = dar_vagh.Font
        sett_butt.Location = New Point(dar_vagh.Left + dar_vagh.Width + 5, dar_vagh.Top)
        public_objects.major.selected_object_write("dar_vagh", soft_title)
    End Sub
    Private Sub qalam_khordegi_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qalam_khordegi.GotFocus
        qalam_khordegi.BackColor = Color.Beige
        widthEdit.Value = qalam_khordegi.Width
        hightSpin.Value = qalam_khordegi.Height
        ff.Font = qalam_khordegi.Font
        sett_butt.Location = New Point(qalam_khordegi.Left + qalam_khordegi.Width + 5, qalam_khordegi.Top)
        public_objects.major.selected_object_write("qalam_khordegi", soft_title)
    End Sub
    Private Sub havaleh_kard_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles havaleh_kard.GotFocus
        havaleh_kard.BackColor = Color.Beige
        widthEdit.Value = havaleh_kard.Width
        hightSpin.Value = havaleh_kard.Height
        ff.Font = havaleh_kard.Font
        sett_butt.Location = New Point(havaleh_kard.Left + havaleh_kard.Width + 5, havaleh_kard.Top)
        public_objects.major.selected_object_write("havaleh_kard", soft_title)
    End Sub

#End Region

#Region "TextChanged"
    ''' <summary>
    ''' Typing in a control does the same as focusing it, so the control being edited always becomes
    ''' the selected one even if GotFocus did not run.
    ''' </summary>
    Private Sub price_horoof_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles price_horoof.TextChanged
        price_horoof.BackColor = Color.Beige
        widthEdit.Value = price_horoof.Width
        hightSpin.Value = price_horoof.Height
        ff.Font = price_horoof.Font
        sett_butt.Location = New Point(price_horoof.Left + price_horoof.Width + 5, price_horoof.Top)
        public_objects.major.selected_object_write("price_horoof", soft_title)

    End Sub
    Private Sub date_horoof_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles date_horoof.TextChanged
        date_horoof.BackColor = Color.Beige
        widthEdit.Value = date_horoof.Width
        hightSpin.Value = date_horoof.Height
        ff.Font = date_horoof.Font
        sett_butt.Location = New Point(date_horoof.Left + date_horoof.Width + 5, date_horoof.Top)
        public_objects.major.selected_object_write("date_horoof", soft_title)
    End Sub
    Private Sub price_adad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles price_adad.TextChanged
        price_adad.BackColor = Color.Beige
        widthEdit.Value = price_adad.Width
        hightSpin.Value = price_adad.Height
        ff.Font = price_adad.Font
        sett_butt.Location = New Point(price_adad.Left + price_adad.Width + 5, price_adad.Top)
        public_objects.major.selected_object_write("price_adad", soft_title)
    End Sub
    Private Sub price_toman_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles price_toman.TextChanged
        price_toman.BackColor = Color.Beige
        widthEdit.Value = price_toman.Width
        hightSpin.Value = price_toman.Height
        ff.Font = price_toman.Font
        sett_butt.Location = New Point(price_toman.Left + price_toman.Width + 5, price_toman.Top)
        public_objects.major.selected_object_write("price_toman", soft_title)

    End Sub
    Private Sub perferaj_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles perferaj.TextChanged
        perferaj.BackColor = Color.Beige
        widthEdit.Value = perferaj.Width
        hightSpin.Value = perferaj.Height
        ff.Font = perferaj.Font
        sett_butt.Location = New Point(perferaj.Left + perferaj.Width + 5, perferaj.Top)
        public_objects.major.selected_object_write("perferaj", soft_title)

    End Sub
    Private Sub date_adad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles date_adad.TextChanged
        date_adad.BackColor = Color.Beige
        widthEdit.Value = date_adad.Width
        hightSpin.Value = date_adad.Height
        ff.Font = date_adad.Font
        sett_butt.Location = New Point(date_adad.Left + date_adad.Width + 5, date_adad.Top)
        public_objects.major.selected_object_write("date_adad", soft_title)

    End Sub
    Private Sub dar_vagh_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dar_vagh.TextChanged
        dar_vagh.BackColor = Color.Beige
        widthEdit.Value = dar_vagh.Width
        hightSpin.Value = dar_vagh.Height
        ff.Font = dar_vagh.Font
        sett_butt.Location = New Point(dar_vagh.Left + dar_vagh.Width + 5, dar_vagh.Top)
        public_objects.major.selected_object_write("dar_vagh", soft_title)

    End Sub
    Private Sub qalam_khordegi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qalam_khordegi.TextChanged
        qalam_khordegi.BackColor = Color.Beige
        widthEdit.Value = qalam_khordegi.Width
        hightSpin.Value = qalam_khordegi.Height
        ff.Font = qalam_khordegi.Font
        sett_butt.Location = New Point(qalam_khordegi.Left + qalam_khordegi.Width + 5, qalam_khordegi.Top)
        public_objects.major.selected_object_write("qalam_khordegi", soft_title)

    End Sub
    Private Sub havaleh_kard_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles havaleh_kard.TextChanged
        havaleh_kard.BackColor = Color.Beige
        widthEdit.Value = havaleh_kard.Width
        hightSpin.Value = havaleh_kard.Height
        ff.Font = havaleh_kard.Font
        sett_butt.Location = New Point(havaleh_kard.Left + havaleh_kard.Width + 5, havaleh_kard.Top)
        public_objects.major.selected_object_write("havaleh_kard", soft_title)

    End Sub
#End Region


    ''' <summary>
    ''' The form's own function keys map onto the button handlers, passing through the key event's
    ''' sender and args. Escape closes the form without saving.
    ''' </summary>
    Private Sub cheque_setting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                help_butt_Click(sender, e)
            ' F2 is matched, but no action is attached to it.
            Case Keys.F2

            Case Keys.F5
                save_butt_Click(sender, e)
            Case Keys.F6
                print_prev_Click(sender, e)
            Case Keys.F7
                pic_butt_Click(sender, e)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' The paired show_hide_progress calls with 1 and 2 bracket the loading work. Both try blocks
    ''' catch their errors, so the call with 2 is always reached.
    ''' </summary>
    Private Sub cheque_setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim tbcheque_setting As New zaltatra.cyvoro2TableAdapters.cheque_settingTableAdapter
        public_objects.major.show_hide_progress(1)
        Try
            ' Loads the stored picture for the selected check and sizes panel_main from the stored
            ' values. Height is read from pic_size_x and width from pic_size_y, and
            ' GetValueOrDefault turns a null size into 0. Any failure, such as a missing file, is
            ' shown through msg and loading continues.
            PictureBox.Load(saver.pic_loader(public_objects.major.selected_check_read(soft_title)))
            Dim height As Integer = CInt(tbcheque_setting.pic_size_x(public_objects.major.selected_check_read(soft_title)).GetValueOrDefault)
            Dim width As Integer = CInt(tbcheque_setting.pic_size_y(public_objects.major.selected_check_read(soft_title)).GetValueOrDefault)
            panel_main.Size = New Size(width, height)
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try

        Try
            ' Errors from reading the stored control settings are swallowed without a message, so
            ' a check with no saved layout opens with the designer's positions.
            saver.read_chq_sett1(public_objects.major.selected_check_read(soft_title))
        Catch ex As Exception

        End Try
        public_objects.major.show_hide_progress(2)
        soft_version(SimpleButton1)
    End Sub


    ''' <summary>
    ''' Steps the width spinner up by one and reuses widthEdit_Spin, so the selected control picks
    ''' up the new width. Errors are shown through msg.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            widthEdit.Value += 1
            widthEdit_Spin(sender, e)


        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Control positions are handed to sett_saver before any picture work, so they are passed on
    ''' even if copying or saving the picture fails.
    ''' </summary>
    Private Sub save_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_butt.Click
        sett_saver()
        Try
            ' x is the stored picture path for the selected check. If no picture was chosen in
            ' this session, or the last pick failed, Exit Try skips the copy, rotation and temp
            ' save, but the save dialog below still opens.
            Dim x As String = saver.pic_loader(public_objects.major.selected_check_read(soft_title).ToString)
            If OpenFileDialog1.FileName = "OpenFileDialog1" Then Exit Try

            ' Overwrites any picture already stored at x with the chosen file.
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, x, True)
            ' Timer1 being enabled means a previous save's 90-degree turn-back is still pending.
            ' That turn is done here instead, so the displayed image is back to upright before the
            ' next turn.
            If Timer1.Enabled Then
                Timer1.Enabled = False
                PictureBox.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            End If
            ' Turns the displayed image 270 degrees and writes it as JPEG to data\temp.jpg. Timer1
            ' then adds 90 degrees on its tick, and 270 plus 90 makes 360, so on screen the
            ' picture ends as it was while the saved file stays turned.
            PictureBox.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
            PictureBox.Refresh()
            PictureBox.Image.Save(public_objects.major.pathh("\data\temp.jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
            Timer1.Enabled = True
        Catch ex As Exception
            ' Shows an information message box to the user first, then a second box with the full
            ' exception text.
            MsgBox("کاربر گرامی: متاسفانه قادر به ذخیره فایل عکس نمی باشم", MsgBoxStyle.Information, "")
            MsgBox(ex.ToString)
        End Try

        ' Shown after every save attempt, whether the picture step succeeded, was skipped or
        ' failed.
        save_dialoge.ShowDialog()
    End Sub


    Dim b As New cheque_print
    ''' <summary>
    ''' Builds a new cheque_print, makes its amount, transfer, endorsement, perferaj and picture
    ''' elements visible, fills them with fixed sample values and previews it. This shows how the
    ''' current layout prints without needing real cheque data.
    ''' </summary>
    Private Sub print_prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_prev.Click


        Dim tbcheque_setting As New zaltatra.cyvoro2TableAdapters.cheque_settingTableAdapter
        Dim curr_chq As New cyvoro2.cheque_settingDataTable
        Dim rpt As New cheque_print

        public_objects.major.show_hide_progress(1)
        Try
           
            rpt.havleh.Visible = True
            rpt.poshtnevisi.Visible = True
            rpt.perferaj.Visible = True
            rpt.PictureBox1.Visible = True
            rpt.mablaq_adad.Visible = True
            rpt.mablaq_horoof.Visible = True
            rpt.mablaq_toman.Visible = True


          
            ' The info table is cleared first so the report binds to exactly one sample row.
            ' AcceptChanges then marks that row as unchanged.
            Cyvoro2.info.Rows.Clear()
            Dim tr As DataRow
            tr = Cyvoro2.info.NewRow
            tr.Item(0) = 1
            tr.Item("check_date") = "1387/09/12"
            tr.Item("price") = 2300000
            tr.Item("dar_vaghe") = "آقای علی احمدی"
            Cyvoro2.info.Rows.Add(tr)
            Cyvoro2.info.AcceptChanges()

            Dim final_price As Integer = 2300000

            ' Backslash is integer division, so the 2300000 sample gives 230000 for the toman
            ' line, while the rial line uses the full 2300000.
            rpt.mablaq_toman.Text = public_objects.major.Adad(final_price \ 10) & " تومان تمام"
            rpt.mablaq_horoof.Text = public_objects.major.Adad(final_price) & " ریال تمام"
            rpt.havleh.Text = "**********"
            rpt.poshtnevisi.Text = "فاقد هر گونه خط خوردگی می باشد"
            rpt.date_horoof.Text = public_objects.major.date2text("1387/09/12")
            rpt.DataSource = Cyvoro2
            ' Called with the selected check and the filled report, after all texts and the data
            ' source are set and before the preview opens.
            saver.save2dev_cheque(public_objects.major.selected_check_read(soft_title), rpt)

            public_objects.major.show_hide_progress(2)

            ' ShowPreviewDialog is modal, so the Finally block disposes the report only after the
            ' preview window is closed. If anything above throws first, the call to
            ' show_hide_progress with 2 inside this block is skipped.
            rpt.ShowPreviewDialog()

        Catch ex As Exception
            public_objects.major.msg(ex.ToString)
        Finally
            rpt.Dispose()
        End Try
200:    public_objects.major.show_hide_progress(2)


    End Sub

    ''' <summary>
    ''' F1 also reaches this handler through cheque_setting_KeyDown. It opens the about_us form
    ''' modally.
    ''' </summary>
    Private Sub help_butt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_butt.Click
        Dim about_us As New olampus_ns.about_us
        about_us.ShowDialog()
    End Sub


    ''' <summary>
    ''' Acts as a one-shot: it turns the displayed image 90 degrees, undoing the 270-degree turn
    ''' made for the saved copy, and then disables itself. save_butt_Click re-enables it after each
    ''' successful picture save.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        PictureBox.Refresh()
        Timer1.Enabled = False
    End Sub

End Class
