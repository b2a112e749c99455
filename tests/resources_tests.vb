' The forms that read their own resources (ComponentResourceManager) find them, and the four laid-out forms lay out:
' no two visible inputs or labels of one container overlap or leave it, every visible label has a text, and labels, check
' boxes and radio buttons have room for theirs.
Public Class resources_tests

    ' The forms of settings_files_sql.md 2b; those not yet in the build are left out until they are.
    Public Shared Function resource_forms() As IEnumerable(Of Object())
        ' form_type drops names with no type in the program's assembly, so a name listed here
        ' before its form exists gives no test case instead of a failure.
        Dim names As String() = {"bank_bardasht_naqdi", "bank_variz_naqdi", "variz_bardasht", "bank_infoo", "cheque_out_mine",
            "daryafti_cheque", "vam_aqsat_naqd", "vam_type_form", "finc_year_reg", "daste_cheque", "info_archive", "close_account",
            "customer_group_register", "vam_zamen", "info_print", "cheque_setting", "preview_form", "cheque_print", "cheque_print2",
            "chart_rep", "customer_select_zamen", "print_dastoor_pardakht", "print_letter", "printer_setting", "vam_aqsat_list",
            "vam_list_aqsat", "customer_bdate_sendsms", "gh_sandog_sood_rep", "search_print_customer", "db_importer_4_5",
            "customer_register", "vam_desk", "variz_bardasht_desk", "customer_karkard_rep"}
        Return names.Where(Function(n) form_type(n) IsNot Nothing).Select(Function(n) New Object() {n})
    End Function

    Public Shared Function laid_out_forms() As IEnumerable(Of Object())
        ' The four laid-out forms are picked from resource_forms, so they are also skipped while
        ' they have no type.
        Return resource_forms().Where(Function(r) {"customer_register", "vam_desk", "variz_bardasht_desk", "customer_karkard_rep"}.Contains(CStr(r(0))))
    End Function

    Private Shared Function form_type(ByVal name As String) As Type
        ' Assembly.GetType returns Nothing for a name it lacks, which is what the filters above
        ' rely on.
        Return GetType(main).Assembly.GetType("zaltatra." & name)
    End Function

    ' Creates the form and runs job on it while shown, answering any dialog it opens.
    Private Shared Sub shown(ByVal name As String, ByVal job As Action(Of Form))
        ' The first delegate ignores each dialog, so a form that asks something while loading does
        ' not block the test.
        repeat_check.drawing_low(Sub() ui.answering(Of Form)(Sub(d) Return, Sub()
                                                 Dim o As Object = Activator.CreateInstance(form_type(name))
                                                 Dim f As Form = TryCast(o, Form)
                                                 ' A type that is not a Form is only created and
                                                 ' disposed, and job does not run on it.
                                                 If f Is Nothing Then
                                                     DirectCast(o, IDisposable).Dispose()
                                                     Return
                                                 End If
                                                 Try
                                                     f.Show()
                                                     ' DoEvents lets the queued load and layout messages
                                                     ' run, so job sees the form as shown.
                                                     Application.DoEvents()
                                                     job(f)
                                                 Finally
                                                     ' The form is closed and disposed even when job's
                                                     ' assertion fails, so the next case starts without
                                                     ' it.
                                                     f.Close()
                                                     f.Dispose()
                                                 End Try
                                             End Sub))
    End Sub

    <Theory>
    <MemberData(NameOf(resource_forms))>
    Public Sub form_is_created_and_shown_with_its_resources(ByVal name As String)
        shown(name, Sub(f) Assert.True(f.Visible))
    End Sub

    Private Shared Function all_controls(ByVal c As Control) As IEnumerable(Of Control)
        ' Depth first: each control, then all its descendants, before the next sibling.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(all_controls(x)))
    End Function

    Private Shared Function is_input(ByVal c As Control) As Boolean
        Return TypeOf c Is TextBoxBase OrElse TypeOf c Is ComboBox OrElse TypeOf c Is UpDownBase OrElse TypeOf c Is CheckBox OrElse
            TypeOf c Is RadioButton OrElse TypeOf c Is DateTimePicker OrElse TypeOf c Is ListBox
    End Function

    <Theory>
    <MemberData(NameOf(laid_out_forms))>
    Public Sub laid_out_form_has_no_overlapping_or_stray_fields_and_no_empty_or_cut_texts(ByVal name As String)
        shown(name, Sub(f)
                        Dim faults As New List(Of String)
                        ' The panels the form shows later (a member's details, a date range) are shown too.
                        For Each p As Panel In all_controls(f).OfType(Of Panel)().Where(Function(x) Not x.Visible).ToList()
                            p.Show()
                        Next
                        ' Visible is true only when the control and every parent are shown, so
                        ' fields inside a container that is still hidden are left out.
                        Dim fields As List(Of Control) = all_controls(f).Where(Function(c) c.Visible AndAlso (is_input(c) OrElse TypeOf c Is Label)).ToList()
                        ' Bounds are relative to the parent, so fields are compared only with
                        ' others in the same container.
                        For Each group In fields.GroupBy(Function(c) c.Parent)
                            Dim kin As List(Of Control) = group.ToList()
                            For i As Integer = 0 To kin.Count - 1
                                ' ClientRectangle is in the same parent coordinates as the child's
                                ' Bounds; a field reaching one pixel past the edge counts as
                                ' outside.
                                If Not group.Key.ClientRectangle.Contains(kin(i).Bounds) Then faults.Add(kin(i).Name & " lies outside " & group.Key.Name)
                                For j As Integer = i + 1 To kin.Count - 1
                                    ' j starts past i, so each pair is checked once.
                                    If kin(i).Bounds.IntersectsWith(kin(j).Bounds) Then faults.Add(kin(i).Name & " overlaps " & kin(j).Name)
                                Next
                            Next
                        Next
                        For Each c As Control In fields.Where(Function(x) TypeOf x Is Label OrElse TypeOf x Is CheckBox OrElse TypeOf x Is RadioButton)
                            If TypeOf c Is Label AndAlso c.Text.Trim() = "" Then faults.Add(c.Name & " has no text")
                            ' Two pixels of slack: a preferred width of 82 in a control 80 wide
                            ' passes, while 83 fails.
                            If c.PreferredSize.Width > c.Width + 2 Then faults.Add(c.Name & " cuts its text: " & c.Text)
                        Next
                        ' Every fault is collected first, so one failure lists them all.
                        Assert.True(faults.Count = 0, String.Join(vbLf, faults))
                    End Sub)
    End Sub
End Class
