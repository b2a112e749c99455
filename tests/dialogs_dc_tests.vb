Public Class dialogs_dc_tests

    <Fact>
    Public Sub dc_returns_the_range_typed_into_it_in_its_labels()
        Dim f As New dc
        ' As the callers do: the labels are taken before the dialog shows and read after OK.
        Dim date1 As Label = f.Controls.Item("date_from")
        Dim date2 As Label = f.Controls.Item("date_to")
        ui.answering(Of dc)(Sub(d)
                                d.MaskedTextBox1.Text = "1402/01/05"
                                d.MaskedTextBox2.Text = "1402/12/29"
                                d.Button1.PerformClick()
                            End Sub, Sub() f.ShowDialog())
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("1402/01/05", date1.Text)
        Assert.Equal("1402/12/29", date2.Text)
        f.Dispose()
    End Sub
End Class
