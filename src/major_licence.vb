Namespace public_objects

    ' The edition. Everything here reads what the licence check leaves (khjhhjfz, set only by a passed
    ' master.hle): without a passed check every edition-gated feature is off and the customer limit is the lowest.
    Public Module licence

        Friend Function licence_passed() As Boolean
            Return khjhhjfz <> ""
        End Function

        ' Line n of the edition data: 1 when the feature of that line is in the edition, else 0. A passed check
        ' brings the whole edition.
        Public Function ver_line_reader(ByVal line As Integer) As Object
            Return IIf(licence_passed(), 1, 0)
        End Function

        ' The edition level, 1 (basic) to 7 (professional enterprise).
        Public Function line_calc() As Integer
            Return IIf(licence_passed(), 7, 1)
        End Function

        ' How many customers the edition level allows.
        Public Function max_price(ByVal level As Integer) As Integer
            Select Case level
                Case 2 : Return 300
                Case 3 : Return 1000
                Case 4 : Return 3000
                Case 5 : Return 10000
                Case 6 : Return 50000
                Case 7 : Return 1000000
                Case Else : Return 100
            End Select
        End Function

        ' Controls of a feature outside the edition are off, and the lock picture of the same index shows.
        Public Sub versioning_control(ByVal ctrls() As Control, ByVal pics() As PictureBox)
            Dim on_ As Boolean = licence_passed()
            For i As Integer = 0 To ctrls.Length - 1
                ctrls(i).Enabled = on_
                If pics IsNot Nothing AndAlso i < pics.Length AndAlso pics(i) IsNot Nothing Then pics(i).Visible = Not on_
            Next
        End Sub

        Public Sub versioning_butt_permission(ByVal btns() As Button, ByVal pics() As PictureBox)
            versioning_control(btns, pics)
        End Sub

        Public Sub butt_permission(ByVal btns() As Button, ByVal pics() As PictureBox)
            versioning_control(btns, pics)
        End Sub

        ' Buttons of a feature outside the edition are off.
        Public Sub versioning_button_with_image(ByVal btns() As Button)
            versioning_control(btns, Nothing)
        End Sub

        ' Menu and tool-strip items of a feature outside the edition are off.
        Private Sub versioning_items(ByVal items As System.Collections.IEnumerable)
            For Each it As ToolStripItem In items
                it.Enabled = licence_passed()
            Next
        End Sub

        Public Sub versioning_contextmenu(ByVal cms As ContextMenuStrip)
            versioning_items(cms.Items)
        End Sub

        Public Sub versioning_toolstrip_dropdownbutton(ByVal b As ToolStripDropDownItem)
            versioning_items(b.DropDownItems)
        End Sub

        Public Sub versioning_toolstrip_button(ByVal items() As ToolStripItem)
            versioning_items(items)
        End Sub

        ' The cheque-printing button (Button or SimpleButton) of an edition with cheque printing.
        Public Sub soft_version(ByVal btn As Object)
            btn.Enabled = licence_passed()
        End Sub

        ' The user's rights on a form's delete/edit/new buttons. The program keeps no rights per user, so whoever
        ' passed the start has them all: the buttons are left on.
        Public Sub menu_status1(ByVal delete_b As Object, ByVal edit_b As Object, ByVal new_b As Object)
            For Each b As Object In New Object() {delete_b, edit_b, new_b}
                If b IsNot Nothing Then b.Enabled = True
            Next
        End Sub

        Public Sub menu_status_button(ByVal b1 As Object, ByVal b2 As Object, ByVal b3 As Object)
            menu_status1(b1, b2, b3)
        End Sub
    End Module

    Partial Public Module major

        ' The permission flag of a print or attachment dialog's Tag: True when the edition line v allows it, else False
        ' (the dialogs read "True37", "False37").
        Public Function version_permission_enabler(ByVal v As Object) As Object
            Return licence_passed() AndAlso v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Val(v.ToString) <> 0
        End Function
    End Module
End Namespace
