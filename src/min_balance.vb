''' <summary>
''' Keeps a minimum balance and a description for one account, keyed by the form's Tag, in section
''' "account_min_balance" of "main_balance_min.mdf". Load reads both values into the controls
''' through major.form_stt_reader, and Button1 writes them back through major.form_stt_saver. Tag
''' must be set before the form loads, because every key is built from Tag.ToString.
''' </summary>
Public Class min_balance

    ''' <summary>
    ''' For Tag 15 the keys are "cu_num_15" and "cu_num_15_desc"; the amount goes through
    ''' major.dt_compute_to_double before it is saved as text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            '----------------------------------------------------------------MIN BALANCE
            major.form_stt_saver("account_min_balance", "cu_num_" & Tag.ToString, major.dt_compute_to_double(vam_mablaq.Value).ToString, "main_balance_min.mdf")
            '-------------------------------------------------------------- DESCRIPTION
            major.form_stt_saver("account_min_balance", "cu_num_" & Tag.ToString & "_desc", desc_tb.Text, "main_balance_min.mdf")
            ' Reached only when both saves return without throwing.
            sd.ShowDialog()

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' An account with nothing stored loads as 0, with an empty description.
    ''' </summary>
    Private Sub min_balance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            vam_mablaq.ValueChangedBehavior = C1.Win.C1Input.ValueChangedBehaviorEnum.OnAnyChange
            '----------------------------------------------------------------------MIN BALANCE
            vam_mablaq.Value = major.dt_compute_to_double(major.form_stt_reader("account_min_balance", "cu_num_" & Tag.ToString, "0", "main_balance_min.mdf"))
            '--------------------------------------------------------------------DESC
            desc_tb.Text = major.form_stt_reader("account_min_balance", "cu_num_" & Tag.ToString & "_desc", "", "main_balance_min.mdf")
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
End Class
