' Replacement for olampus_ns.about_us of the maker's library (can't be had): a plain about box.
Namespace olampus_ns
    ''' <summary>
    ''' A fixed-size right-to-left dialog that shows the program title and a caption, closed by its
    ''' one button.
    ''' </summary>
    Public Class about_us
        Inherits Form

        Public Sub New()
            Text = "درباره برنامه"
            RightToLeft = RightToLeft.Yes
            RightToLeftLayout = True
            StartPosition = FormStartPosition.CenterParent
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            Size = New Size(400, 200)
            Dim about As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font(Font.FontFamily, 10)}
            about.Text = public_objects.soft_title & vbNewLine & vbNewLine & "نرم افزار صندوق قرض الحسنه"
            Dim ok As New Button With {.Text = "تایید", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
            Controls.Add(about)
            Controls.Add(ok)
            AcceptButton = ok
            CancelButton = ok
        End Sub
    End Class
End Namespace
