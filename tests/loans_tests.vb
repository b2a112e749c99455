Imports System.Data.Odbc

' The loan jobs through their screens, as main opens them: requests, loans, instalments, settlement and reports.
Partial Public Class loans_tests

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

    ' The fund around a loan: the member, a loan type of 4% commission and 5,000 a day late fee, cash box 1 as
    ' the current one, and the member's request for 10,000,000. Returns what setting.ini held, for restore().
    Private Shared Function fund() As String
        ui.fresh_db("main")
        Dim ini As String = public_objects.major.pathh("\data\setting.ini")
        Dim before As String = If(IO.File.Exists(ini), IO.File.ReadAllText(ini), Nothing)
        member()
        db("INSERT INTO vam_type (num, vam_name, karmozd_percent, dirkard_mablaq) VALUES (1001, 'قرض الحسنه', 4, 5000)",
           "INSERT INTO sandoq (num, sandoq_name, first_cash) VALUES (1, 'صندوق مرکزی', 50000000)",
           "INSERT INTO vam_request (num, account_num, name, cash, paid_status, request_date) VALUES (1001, 5001, 'علی رضایی', 10000000, 'در انتظار', '1403/01/05')")
        public_objects.major.sandoq_num_write(1, "soft_title")
        public_objects.major.sandoq_name_write("صندوق مرکزی", "soft_title")
        Return before
    End Function

    Private Shared Sub restore(ByVal before As String)
        Dim ini As String = public_objects.major.pathh("\data\setting.ini")
        If before Is Nothing Then IO.File.Delete(ini) Else IO.File.WriteAllText(ini, before)
        ui.fresh_db("main")
    End Sub
End Class
