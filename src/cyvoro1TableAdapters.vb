Imports System.Data.Odbc

Namespace cyvoro1TableAdapters

    Partial Public Class sanad_dasti_goodsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private Function scalar(ByVal sql As String, ByVal sanad_code As Integer) As Global.System.Nullable(Of Long)
            Using cn As OdbcConnection = public_objects.db_connection(Global.zaltatra.My.MySettings.Default.mainConnectionString)
                Dim cmd As New OdbcCommand(sql, cn)
                cmd.Parameters.Add(New OdbcParameter("sanad_code", OdbcType.Int)).Value = sanad_code
                cn.Open()
                Dim v As Object = cmd.ExecuteScalar()
                If v Is Nothing OrElse IsDBNull(v) Then Return New Global.System.Nullable(Of Long)
                Return New Global.System.Nullable(Of Long)(CLng(v))
            End Using
        End Function

        Public Overridable Function sum_bed(ByVal sanad_code As Integer) As Global.System.Nullable(Of Long)
            Return scalar("SELECT SUM(bed_perice) FROM sanad_dasti_goods WHERE (sanad_code = ?)", sanad_code)
        End Function

        Public Overridable Function sum_bes(ByVal sanad_code As Integer) As Global.System.Nullable(Of Long)
            Return scalar("SELECT SUM(bes_perice) FROM sanad_dasti_goods WHERE (sanad_code = ?)", sanad_code)
        End Function
    End Class
End Namespace
