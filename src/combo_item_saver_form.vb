' Saves the design-time items of combo boxes on the application's forms into an INI-style file.
' Loading the form fills TreeView1 with one node per form type, keeping the Type in each node's
' Tag. The button then creates each tagged form without showing it and walks its controls. It
' writes the items of each unbound combo box under a section named after that form.
Imports System.Reflection

Public Class combo_item_saver_form
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim cb As New ComboBox
        Dim ini As New olampus_ns.ini_reader.IniReader(public_objects.major.pathh("\data\base\combo_info.mdf"))
        Try
            For i As Integer = 0 To TreeView1.Nodes.Count - 1
                ' Creating the form runs its constructor but never shows it, so only items present
                ' before Load, such as designer items, are saved. Any failure here jumps to the
                ' Catch and ends the loop.
                Dim f As Form = TryCast(Activator.CreateInstance(CType(TreeView1.Nodes(i).Tag, Type)), Form)
                For Each n As Control In f.Controls
                    ' The type must be exactly ComboBox, so derived controls are skipped. Boxes
                    ' with a DataSource are skipped too, and only their own Items are written.
                    If n.GetType = GetType(ComboBox) Then
                        cb = DirectCast(n, ComboBox)
                        If cb.DataSource Is Nothing Then

                            ' For example, a box cmbType holding A and B on form Form1 gives, in
                            ' section Form1, cmbType_item_count = 2, cmbType_item_0 = A and
                            ' cmbType_item_1 = B.
                            ini.Write(f.Name, n.Name & "_item_count", Math.Abs(cb.Items.Count))
                            For k As Integer = 0 To cb.Items.Count - 1
                                ini.Write(f.Name, n.Name & "_item_" & k.ToString, cb.Items(k))
                            Next
                        End If
                    End If
                    ' The same check is repeated through four levels of child containers, so combo
                    ' boxes nested more than five levels below the form are not visited.
                    For Each n0 As Control In n.Controls
                        If n0.GetType = GetType(ComboBox) Then
                            cb = DirectCast(n0, ComboBox)
                            If cb.DataSource Is Nothing Then
                                ini.Write(f.Name, n0.Name & "_item_count", Math.Abs(cb.Items.Count))
                                For k As Integer = 0 To cb.Items.Count - 1
                                    ini.Write(f.Name, n0.Name & "_item_" & k.ToString, cb.Items(k))
                                Next
                            End If
                        End If
                        For Each n1 As Control In n0.Controls
                            If n1.GetType = GetType(ComboBox) Then
                                cb = DirectCast(n1, ComboBox)
                                If cb.DataSource Is Nothing Then
                                    ini.Write(f.Name, n1.Name & "_item_count", Math.Abs(cb.Items.Count))
                                    For k As Integer = 0 To cb.Items.Count - 1
                                        ini.Write(f.Name, n1.Name & "_item_" & k.ToString, cb.Items(k))
                                    Next
                                End If
                            End If
                            For Each n2 As Control In n1.Controls
                                If n2.GetType = GetType(ComboBox) Then
                                    cb = DirectCast(n2, ComboBox)
                                    If cb.DataSource Is Nothing Then
                                        ini.Write(f.Name, n2.Name & "_item_count", Math.Abs(cb.Items.Count))
                                        For k As Integer = 0 To cb.Items.Count - 1
                                            ini.Write(f.Name, n2.Name & "_item_" & k.ToString, cb.Items(k))
                                        Next
                                    End If
                                End If
                                For Each n3 As Control In n2.Controls
                                    If n3.GetType = GetType(ComboBox) Then
                                        cb = DirectCast(n3, ComboBox)
                                        If cb.DataSource Is Nothing Then
                                            ini.Write(f.Name, n3.Name & "_item_count", Math.Abs(cb.Items.Count))
                                            For k As Integer = 0 To cb.Items.Count - 1
                                                ini.Write(f.Name, n3.Name & "_item_" & k.ToString, cb.Items(k))
                                            Next
                                        End If
                                    End If
                                Next
                            Next
                        Next
                    Next
                    ' Runs after each top-level control, keeping the window responsive and showing
                    ' the current form number against the total in the title.
                    Application.DoEvents()
                    Text = (i + 1).ToString & "از : " & TreeView1.Nodes.Count.ToString
                Next
111:
                f.Dispose()
            Next
        Catch ex As Exception
            ' Any exception stops the remaining forms and is reported through major.msg.
            public_objects.major.msg(ex.ToString)
        End Try
    End Sub

    Private Sub combo_item_saver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TreeView1.Nodes.Clear()
        ' Each My.Forms property whose type derives from Form becomes a node, and Button2_Click
        ' instantiates the Type kept in its Tag.
        For Each p As PropertyInfo In My.Forms.GetType().GetProperties()
            If p.PropertyType.IsSubclassOf(GetType(Form)) Then
                TreeView1.Nodes.Add(p.Name).Tag = p.PropertyType
            End If
        Next
    End Sub

End Class
