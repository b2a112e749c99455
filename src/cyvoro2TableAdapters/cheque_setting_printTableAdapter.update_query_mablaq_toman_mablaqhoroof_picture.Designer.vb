Option Strict Off
Option Explicit On

Namespace cyvoro2TableAdapters
    
    Partial Public Class cheque_setting_printTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_mablaq_toman( _
                    ByVal mablaq_toman_fname As String,  _
                    ByVal mablaq_toman_ftype As String,  _
                    ByVal mablaq_toman_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(13)
            If (mablaq_toman_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(mablaq_toman_fname,String)
            End If
            If (mablaq_toman_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(mablaq_toman_ftype,String)
            End If
            If (mablaq_toman_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(mablaq_toman_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(mablaq_toman_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(mablaq_toman_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(mablaq_toman_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(mablaq_toman_size_y.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(7).Value = CType(Original_cheque_name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_mablaqhoroof( _
                    ByVal mablaq_horoof_fname As String,  _
                    ByVal mablaq_horoof_ftype As String,  _
                    ByVal mablaq_horoof_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(14)
            If (mablaq_horoof_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(mablaq_horoof_fname,String)
            End If
            If (mablaq_horoof_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(mablaq_horoof_ftype,String)
            End If
            If (mablaq_horoof_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(mablaq_horoof_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(mablaq_horoof_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(mablaq_horoof_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(mablaq_horoof_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(mablaq_horoof_size_y.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(7).Value = CType(Original_cheque_name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_picture( _
                    ByVal pic_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal pic_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal pic_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal pic_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(15)
            If (pic_size_x.HasValue = true) Then
                command.Parameters(0).Value = CType(pic_size_x.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (pic_size_y.HasValue = true) Then
                command.Parameters(1).Value = CType(pic_size_y.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (pic_location_x.HasValue = true) Then
                command.Parameters(2).Value = CType(pic_location_x.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (pic_location_y.HasValue = true) Then
                command.Parameters(3).Value = CType(pic_location_y.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(4).Value = CType(Original_cheque_name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
    
End Namespace
