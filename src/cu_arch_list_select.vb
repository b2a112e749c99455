''' <summary>
''' A dialog that lists archive_info rows in DataGridView4 and lets the user narrow them by typing a
''' recipient, a darvagh value or a phone number, each into its own text box. Loading applies the
''' saved grid settings and then fills the table, and each text box refills that table through its
''' own adapter query. Button1 copies the shown label values into another form, chosen by the Tag
''' the caller set, and then closes. Button3 edits archives in info_archive and then reruns the load
''' to refresh the list.
''' </summary>
Public Class cu_arch_list_select
    Private Sub me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Grid settings are applied before the fill, and their errors are swallowed so that
            ' the fill below still runs.
            public_objects.major.grid_sett_loader(Me.DataGridView4, Me.Name, Cyvoro2.archive_info, True, Archive_infoBindingSource)
        Catch ex As Exception

        End Try
        Try
            Me.Archive_infoTableAdapter.Fill(Cyvoro2.archive_info)

        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
    End Sub

    Private Sub closeButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub enterButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With Tag "inn", five label values go to info_print; with "rep", only the recipient name
        ' goes to rep_customer_rep; any other Tag just closes.
        If Me.Tag = "inn" Then
            info_print.dar_vaghe_tb.Text = Me.DarvaghLabel1.Text
            info_print.girandeh_name.Text = Me.GirandehLabel1.Text

            info_print.girandeh_add.Text = Me.AddLabel1.Text
            info_print.desc_tb.Text = Me.DescLabel1.Text
            info_print.girandeh_tel.Text = Me.TelLabel1.Text
        End If
        If Me.Tag = "rep" Then
            rep_customer_rep.TextBox1.Text = Me.GirandehLabel1.Text
        End If

        Me.Close()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If info_archive.Visible Then info_archive.Close() ' one open from the menu is closed first: ShowDialog refuses a shown form
        info_archive.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed here and the
        ' default instance is rebuilt on the next use.
        info_archive.Dispose()
        ' Reloading refills the whole table, so changes made in info_archive appear, but any typed
        ' filter is replaced by the full list.
        me_Load(sender, e)
    End Sub

    Private Sub tb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles girandeh_tb.TextChanged
        Dim pr As String
        ' A checked CheckBox1 adds a leading "%": typing "ali" gives "%ali%", which matches
        ' anywhere, while unchecked gives "ali%", which matches only at the start.
        If Me.CheckBox1.Checked = True Then
            pr = "%"
        Else
            pr = ""
        End If

        ' The progress indicator is shown (1) and hidden (2). Because the fill error is caught
        ' between them, the hide always runs.
        public_objects.major.show_hide_progress(1)
        Try
            Me.Archive_infoTableAdapter.FillBy_girandeh(Cyvoro2.archive_info, pr & girandeh_tb.Text & "%")
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim pr As String
        If Me.CheckBox1.Checked = True Then
            pr = "%"
        Else
            pr = ""
        End If


        public_objects.major.show_hide_progress(1)
        Try
            ' This query uses the same pattern scheme as the recipient search, applied to the
            ' darvagh column.
            Me.Archive_infoTableAdapter.FillBy_darvagh(Cyvoro2.archive_info, pr & TextBox1.Text & "%")
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim pr As String
        If Me.CheckBox1.Checked = True Then
            pr = "%"
        Else
            pr = ""
        End If

        public_objects.major.show_hide_progress(1)
        Try
            ' This query uses the same pattern scheme, applied to the phone column.
            Me.Archive_infoTableAdapter.FillBy_tel(Cyvoro2.archive_info, pr & TextBox2.Text & "%")
        Catch ex As Exception
            public_objects.major.msg(ex.Message)
        End Try
        public_objects.major.show_hide_progress(2)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
End Class
