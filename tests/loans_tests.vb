Imports System.Data.Odbc

' The loan jobs through their screens, as main opens them: requests, loans, instalments, settlement and reports.
Public Class loans_tests

    Private Const main_db As String = "Data Source=|DataDirectory|\data\base\main.mdf"

    Private Shared Sub db(ByVal ParamArray sql() As String)
        Using cn As OdbcConnection = public_objects.db_connection(main_db)
            cn.Open()
            For Each s As String In sql
                Using cmd As New OdbcCommand(s, cn) : cmd.ExecuteNonQuery() : End Using
            Next
        End Using
    End Sub

    Private Shared Function row(ByVal sql As String) As DataRow
        Return public_objects.major.search_engine(sql, main_db).Rows(0)
    End Function

    ' A member with 2,000,000 in the account.
    Private Shared Sub member()
        db("INSERT INTO info (num, f_name, l_name, mobile) VALUES (5001, 'علی', 'رضایی', '09120000001')",
           "INSERT INTO givtake (num, account_num, [date], daryaft_sum, pardakht_sum) VALUES (1, 5001, '1403/01/01', 2000000, 0)")
    End Sub

    <Fact>
    Public Sub a_request_entered_for_a_member_is_saved_waiting_with_the_members_name_and_balance()
        ui.fresh_db("main")
        Try
            member()
            Dim f As vam_request = zaltatra.My.MyProject.Forms.vam_request
            f.Show()
            f.m_3_1_3.PerformClick()
            f.account_num_tb.Text = "5001"
            f.cash_tb.Value = 10000000.0
            ui.answering(Of save_dialoge)(Sub(d) d.Close(), Sub() f.save_button.PerformClick())
            f.Close()
            Dim r As DataRow = row("SELECT * FROM vam_request")
            Assert.Equal(1001, r("num"))
            Assert.Equal("علی رضایی", r("name"))
            Assert.Equal(10000000.0, r("cash"))
            Assert.Equal(2000000.0, r("mandeh"))
            Assert.Equal("در انتظار", r("paid_status"))
            Assert.Equal(public_objects.major.current_date_read(public_objects.soft_title), r("request_date"))
        Finally
            ui.fresh_db("main")
        End Try
    End Sub
End Class
