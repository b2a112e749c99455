Namespace cyvoro2TableAdapters
    
    Partial Public Class cheque_setting_printTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal path As String, ByVal perferaj_fname As String, ByVal perferaj_ftype As String, ByVal perferaj_fsize As Global.System.Nullable(Of Integer), ByVal perferaj_location_x As Global.System.Nullable(Of Integer), ByVal perferaj_location_y As Global.System.Nullable(Of Integer), ByVal perferaj_size_x As Global.System.Nullable(Of Integer), ByVal perferaj_size_y As Global.System.Nullable(Of Integer), ByVal date_adad_fname As String, ByVal date_adad_ftype As String, ByVal date_adad_fsize As Global.System.Nullable(Of Integer), ByVal date_adad_location_x As Global.System.Nullable(Of Integer), ByVal date_adad_location_y As Global.System.Nullable(Of Integer), ByVal date_adad_size_x As Global.System.Nullable(Of Integer), ByVal date_adad_size_y As Global.System.Nullable(Of Integer), ByVal date_horoof_fname As String, ByVal date_horoof_ftype As String, ByVal date_horoof_fsize As Global.System.Nullable(Of Integer), ByVal date_horoof_location_x As Global.System.Nullable(Of Integer), ByVal date_horoof_location_y As Global.System.Nullable(Of Integer), ByVal date_horoof_size_x As Global.System.Nullable(Of Integer), ByVal date_horoof_size_y As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_fname As String, ByVal qalamkhordegi_ftype As String, ByVal qalamkhordegi_fsize As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_location_x As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_location_y As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_size_x As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_size_y As Global.System.Nullable(Of Integer), ByVal darvagh_fname As String, ByVal darvagh_ftype As String, ByVal darvagh_fsize As Global.System.Nullable(Of Integer), ByVal darvagh_location_x As Global.System.Nullable(Of Integer), ByVal darvagh_location_y As Global.System.Nullable(Of Integer), ByVal darvagh_size_x As Global.System.Nullable(Of Integer), ByVal darvagh_size_y As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_fname As String, ByVal mablaq_horoof_ftype As String, ByVal mablaq_horoof_fsize As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_location_x As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_location_y As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_size_x As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_size_y As Global.System.Nullable(Of Integer), ByVal mablaq_adad_fname As String, ByVal mablaq_adad_ftype As String, ByVal mablaq_adad_fsize As Global.System.Nullable(Of Integer), ByVal mablaq_adad_location_x As Global.System.Nullable(Of Integer), ByVal mablaq_adad_location_y As Global.System.Nullable(Of Integer), ByVal mablaq_adad_size_x As Global.System.Nullable(Of Integer), ByVal mablaq_adad_size_y As Global.System.Nullable(Of Integer), ByVal mablaq_toman_fname As String, ByVal mablaq_toman_ftype As String, ByVal mablaq_toman_fsize As Global.System.Nullable(Of Integer), ByVal mablaq_toman_location_x As Global.System.Nullable(Of Integer), ByVal mablaq_toman_location_y As Global.System.Nullable(Of Integer), ByVal mablaq_toman_size_x As Global.System.Nullable(Of Integer), ByVal mablaq_toman_size_y As Global.System.Nullable(Of Integer), ByVal havalehkard_fname As String, ByVal havalehkard_ftype As String, ByVal havalehkard_fsize As Global.System.Nullable(Of Integer), ByVal havalehkard_location_x As Global.System.Nullable(Of Integer), ByVal havalehkard_location_y As Global.System.Nullable(Of Integer), ByVal havalehkard_size_x As Global.System.Nullable(Of Integer), ByVal havalehkard_size_y As Global.System.Nullable(Of Integer), ByVal pic_size_x As Global.System.Nullable(Of Integer), ByVal pic_size_y As Global.System.Nullable(Of Integer), ByVal pic_location_x As Global.System.Nullable(Of Integer), ByVal pic_location_y As Global.System.Nullable(Of Integer), ByVal desc_fname As String, ByVal desc_ftype As String, ByVal desc_fsize As Global.System.Nullable(Of Integer), ByVal desc_location_x As Global.System.Nullable(Of Integer), ByVal desc_location_y As Global.System.Nullable(Of Integer), ByVal desc_size_x As Global.System.Nullable(Of Integer), ByVal desc_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String, ByVal Original_path As String, ByVal Original_perferaj_fname As String, ByVal Original_perferaj_ftype As String, ByVal Original_perferaj_fsize As Global.System.Nullable(Of Integer), ByVal Original_perferaj_location_x As Global.System.Nullable(Of Integer), ByVal Original_perferaj_location_y As Global.System.Nullable(Of Integer), ByVal Original_perferaj_size_x As Global.System.Nullable(Of Integer), ByVal Original_perferaj_size_y As Global.System.Nullable(Of Integer), ByVal Original_date_adad_fname As String, ByVal Original_date_adad_ftype As String, ByVal Original_date_adad_fsize As Global.System.Nullable(Of Integer), ByVal Original_date_adad_location_x As Global.System.Nullable(Of Integer), ByVal Original_date_adad_location_y As Global.System.Nullable(Of Integer), ByVal Original_date_adad_size_x As Global.System.Nullable(Of Integer), ByVal Original_date_adad_size_y As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_fname As String, ByVal Original_date_horoof_ftype As String, ByVal Original_date_horoof_fsize As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_location_x As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_location_y As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_size_x As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_size_y As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_fname As String, ByVal Original_qalamkhordegi_ftype As String, ByVal Original_qalamkhordegi_fsize As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_location_x As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_location_y As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_size_x As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_size_y As Global.System.Nullable(Of Integer), ByVal Original_darvagh_fname As String, ByVal Original_darvagh_ftype As String, ByVal Original_darvagh_fsize As Global.System.Nullable(Of Integer), ByVal Original_darvagh_location_x As Global.System.Nullable(Of Integer), ByVal Original_darvagh_location_y As Global.System.Nullable(Of Integer), ByVal Original_darvagh_size_x As Global.System.Nullable(Of Integer), ByVal Original_darvagh_size_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_fname As String, ByVal Original_mablaq_horoof_ftype As String, ByVal Original_mablaq_horoof_fsize As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_location_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_location_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_size_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_size_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_fname As String, ByVal Original_mablaq_adad_ftype As String, ByVal Original_mablaq_adad_fsize As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_location_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_location_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_size_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_size_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_fname As String, ByVal Original_mablaq_toman_ftype As String, ByVal Original_mablaq_toman_fsize As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_location_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_location_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_size_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_size_y As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_fname As String, ByVal Original_havalehkard_ftype As String, ByVal Original_havalehkard_fsize As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_location_x As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_location_y As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_size_x As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_size_y As Global.System.Nullable(Of Integer), ByVal Original_pic_size_x As Global.System.Nullable(Of Integer), ByVal Original_pic_size_y As Global.System.Nullable(Of Integer), ByVal Original_pic_location_x As Global.System.Nullable(Of Integer), ByVal Original_pic_location_y As Global.System.Nullable(Of Integer), ByVal Original_desc_fname As String, ByVal Original_desc_ftype As String, ByVal Original_desc_fsize As Global.System.Nullable(Of Integer), ByVal Original_desc_location_x As Global.System.Nullable(Of Integer), ByVal Original_desc_location_y As Global.System.Nullable(Of Integer), ByVal Original_desc_size_x As Global.System.Nullable(Of Integer), ByVal Original_desc_size_y As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_cheque_name, path, perferaj_fname, perferaj_ftype, perferaj_fsize, perferaj_location_x, perferaj_location_y, perferaj_size_x, perferaj_size_y, date_adad_fname, date_adad_ftype, date_adad_fsize, date_adad_location_x, date_adad_location_y, date_adad_size_x, date_adad_size_y, date_horoof_fname, date_horoof_ftype, date_horoof_fsize, date_horoof_location_x, date_horoof_location_y, date_horoof_size_x, date_horoof_size_y, qalamkhordegi_fname, qalamkhordegi_ftype, qalamkhordegi_fsize, qalamkhordegi_location_x, qalamkhordegi_location_y, qalamkhordegi_size_x, qalamkhordegi_size_y, darvagh_fname, darvagh_ftype, darvagh_fsize, darvagh_location_x, darvagh_location_y, darvagh_size_x, darvagh_size_y, mablaq_horoof_fname, mablaq_horoof_ftype, mablaq_horoof_fsize, mablaq_horoof_location_x, mablaq_horoof_location_y, mablaq_horoof_size_x, mablaq_horoof_size_y, mablaq_adad_fname, mablaq_adad_ftype, mablaq_adad_fsize, mablaq_adad_location_x, mablaq_adad_location_y, mablaq_adad_size_x, mablaq_adad_size_y, mablaq_toman_fname, mablaq_toman_ftype, mablaq_toman_fsize, mablaq_toman_location_x, mablaq_toman_location_y, mablaq_toman_size_x, mablaq_toman_size_y, havalehkard_fname, havalehkard_ftype, havalehkard_fsize, havalehkard_location_x, havalehkard_location_y, havalehkard_size_x, havalehkard_size_y, pic_size_x, pic_size_y, pic_location_x, pic_location_y, desc_fname, desc_ftype, desc_fsize, desc_location_x, desc_location_y, desc_size_x, desc_size_y, Original_cheque_name, Original_path, Original_perferaj_fname, Original_perferaj_ftype, Original_perferaj_fsize, Original_perferaj_location_x, Original_perferaj_location_y, Original_perferaj_size_x, Original_perferaj_size_y, Original_date_adad_fname, Original_date_adad_ftype, Original_date_adad_fsize, Original_date_adad_location_x, Original_date_adad_location_y, Original_date_adad_size_x, Original_date_adad_size_y, Original_date_horoof_fname, Original_date_horoof_ftype, Original_date_horoof_fsize, Original_date_horoof_location_x, Original_date_horoof_location_y, Original_date_horoof_size_x, Original_date_horoof_size_y, Original_qalamkhordegi_fname, Original_qalamkhordegi_ftype, Original_qalamkhordegi_fsize, Original_qalamkhordegi_location_x, Original_qalamkhordegi_location_y, Original_qalamkhordegi_size_x, Original_qalamkhordegi_size_y, Original_darvagh_fname, Original_darvagh_ftype, Original_darvagh_fsize, Original_darvagh_location_x, Original_darvagh_location_y, Original_darvagh_size_x, Original_darvagh_size_y, Original_mablaq_horoof_fname, Original_mablaq_horoof_ftype, Original_mablaq_horoof_fsize, Original_mablaq_horoof_location_x, Original_mablaq_horoof_location_y, Original_mablaq_horoof_size_x, Original_mablaq_horoof_size_y, Original_mablaq_adad_fname, Original_mablaq_adad_ftype, Original_mablaq_adad_fsize, Original_mablaq_adad_location_x, Original_mablaq_adad_location_y, Original_mablaq_adad_size_x, Original_mablaq_adad_size_y, Original_mablaq_toman_fname, Original_mablaq_toman_ftype, Original_mablaq_toman_fsize, Original_mablaq_toman_location_x, Original_mablaq_toman_location_y, Original_mablaq_toman_size_x, Original_mablaq_toman_size_y, Original_havalehkard_fname, Original_havalehkard_ftype, Original_havalehkard_fsize, Original_havalehkard_location_x, Original_havalehkard_location_y, Original_havalehkard_size_x, Original_havalehkard_size_y, Original_pic_size_x, Original_pic_size_y, Original_pic_location_x, Original_pic_location_y, Original_desc_fname, Original_desc_ftype, Original_desc_fsize, Original_desc_location_x, Original_desc_location_y, Original_desc_size_x, Original_desc_size_y)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function pic_loc_x(ByVal cheque_name As String) As Object
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(1)
            If (cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cheque_name")
            Else
                command.Parameters(0).Value = CType(cheque_name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function pic_size_x(ByVal cheque_name As String) As Object
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(2)
            If (cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cheque_name")
            Else
                command.Parameters(0).Value = CType(cheque_name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function pic_size_y(ByVal cheque_name As String) As Object
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(3)
            If (cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cheque_name")
            Else
                command.Parameters(0).Value = CType(cheque_name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function Update_date_adad(ByVal date_adad_fname As String, ByVal date_adad_ftype As String, ByVal date_adad_fsize As Global.System.Nullable(Of Integer), ByVal date_adad_location_x As Global.System.Nullable(Of Integer), ByVal date_adad_location_y As Global.System.Nullable(Of Integer), ByVal date_adad_size_x As Global.System.Nullable(Of Integer), ByVal date_adad_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(4)
            If (date_adad_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(date_adad_fname,String)
            End If
            If (date_adad_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(date_adad_ftype,String)
            End If
            If (date_adad_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(date_adad_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(date_adad_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(date_adad_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(date_adad_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(date_adad_size_y.Value,Integer)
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
        Public Overloads Overridable Function Update_date_horoof(ByVal date_horoof_fname As String, ByVal date_horoof_ftype As String, ByVal date_horoof_fsize As Global.System.Nullable(Of Integer), ByVal date_horoof_location_x As Global.System.Nullable(Of Integer), ByVal date_horoof_location_y As Global.System.Nullable(Of Integer), ByVal date_horoof_size_x As Global.System.Nullable(Of Integer), ByVal date_horoof_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(5)
            If (date_horoof_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(date_horoof_fname,String)
            End If
            If (date_horoof_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(date_horoof_ftype,String)
            End If
            If (date_horoof_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(date_horoof_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(date_horoof_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(date_horoof_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(date_horoof_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(date_horoof_size_y.Value,Integer)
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
        Public Overloads Overridable Function Update_perferaj(ByVal perferaj_fname As String, ByVal perferaj_ftype As String, ByVal perferaj_fsize As Global.System.Nullable(Of Integer), ByVal perferaj_location_x As Global.System.Nullable(Of Integer), ByVal perferaj_location_y As Global.System.Nullable(Of Integer), ByVal perferaj_size_x As Global.System.Nullable(Of Integer), ByVal perferaj_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(6)
            If (perferaj_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(perferaj_fname,String)
            End If
            If (perferaj_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(perferaj_ftype,String)
            End If
            If (perferaj_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(perferaj_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(perferaj_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(perferaj_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(perferaj_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(perferaj_size_y.Value,Integer)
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
        Public Overloads Overridable Function Update_qalamkhordegi(ByVal qalamkhordegi_fname As String, ByVal qalamkhordegi_ftype As String, ByVal qalamkhordegi_fsize As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_location_x As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_location_y As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_size_x As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(7)
            If (qalamkhordegi_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(qalamkhordegi_fname,String)
            End If
            If (qalamkhordegi_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(qalamkhordegi_ftype,String)
            End If
            If (qalamkhordegi_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(qalamkhordegi_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(qalamkhordegi_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(qalamkhordegi_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(qalamkhordegi_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(qalamkhordegi_size_y.Value,Integer)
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
        
    End Class
    
End Namespace
