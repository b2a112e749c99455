Namespace cyvoro2TableAdapters
    
    Partial Public Class cheque_setting_printTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_all(ByVal cheque_name As String, ByVal path As String, ByVal perferaj_fname As String, ByVal perferaj_ftype As String, ByVal perferaj_fsize As Global.System.Nullable(Of Integer), ByVal perferaj_location_x As Global.System.Nullable(Of Integer), ByVal perferaj_location_y As Global.System.Nullable(Of Integer), ByVal perferaj_size_x As Global.System.Nullable(Of Integer), ByVal perferaj_size_y As Global.System.Nullable(Of Integer), ByVal date_adad_fname As String, ByVal date_adad_ftype As String, ByVal date_adad_fsize As Global.System.Nullable(Of Integer), ByVal date_adad_location_x As Global.System.Nullable(Of Integer), ByVal date_adad_location_y As Global.System.Nullable(Of Integer), ByVal date_adad_size_x As Global.System.Nullable(Of Integer), ByVal date_adad_size_y As Global.System.Nullable(Of Integer), ByVal date_horoof_fname As String, ByVal date_horoof_ftype As String, ByVal date_horoof_fsize As Global.System.Nullable(Of Integer), ByVal date_horoof_location_x As Global.System.Nullable(Of Integer), ByVal date_horoof_location_y As Global.System.Nullable(Of Integer), ByVal date_horoof_size_x As Global.System.Nullable(Of Integer), ByVal date_horoof_size_y As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_fname As String, ByVal qalamkhordegi_ftype As String, ByVal qalamkhordegi_fsize As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_location_x As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_location_y As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_size_x As Global.System.Nullable(Of Integer), ByVal qalamkhordegi_size_y As Global.System.Nullable(Of Integer), ByVal darvagh_fname As String, ByVal darvagh_ftype As String, ByVal darvagh_fsize As Global.System.Nullable(Of Integer), ByVal darvagh_location_x As Global.System.Nullable(Of Integer), ByVal darvagh_location_y As Global.System.Nullable(Of Integer), ByVal darvagh_size_x As Global.System.Nullable(Of Integer), ByVal darvagh_size_y As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_fname As String, ByVal mablaq_horoof_ftype As String, ByVal mablaq_horoof_fsize As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_location_x As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_location_y As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_size_x As Global.System.Nullable(Of Integer), ByVal mablaq_horoof_size_y As Global.System.Nullable(Of Integer), ByVal mablaq_adad_fname As String, ByVal mablaq_adad_ftype As String, ByVal mablaq_adad_fsize As Global.System.Nullable(Of Integer), ByVal mablaq_adad_location_x As Global.System.Nullable(Of Integer), ByVal mablaq_adad_location_y As Global.System.Nullable(Of Integer), ByVal mablaq_adad_size_x As Global.System.Nullable(Of Integer), ByVal mablaq_adad_size_y As Global.System.Nullable(Of Integer), ByVal mablaq_toman_fname As String, ByVal mablaq_toman_ftype As String, ByVal mablaq_toman_fsize As Global.System.Nullable(Of Integer), ByVal mablaq_toman_location_x As Global.System.Nullable(Of Integer), ByVal mablaq_toman_location_y As Global.System.Nullable(Of Integer), ByVal mablaq_toman_size_x As Global.System.Nullable(Of Integer), ByVal mablaq_toman_size_y As Global.System.Nullable(Of Integer), ByVal havalehkard_fname As String, ByVal havalehkard_ftype As String, ByVal havalehkard_fsize As Global.System.Nullable(Of Integer), ByVal havalehkard_location_x As Global.System.Nullable(Of Integer), ByVal havalehkard_location_y As Global.System.Nullable(Of Integer), ByVal havalehkard_size_x As Global.System.Nullable(Of Integer), ByVal havalehkard_size_y As Global.System.Nullable(Of Integer), ByVal pic_size_x As Global.System.Nullable(Of Integer), ByVal pic_size_y As Global.System.Nullable(Of Integer), ByVal pic_location_x As Global.System.Nullable(Of Integer), ByVal pic_location_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(8)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If (cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cheque_name")
            Else
                command.Parameters(0).Value = CType(cheque_name,String)
            End If
            If (path Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(path,String)
            End If
            If (perferaj_fname Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(perferaj_fname,String)
            End If
            If (perferaj_ftype Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(perferaj_ftype,String)
            End If
            If (perferaj_fsize.HasValue = true) Then
                command.Parameters(4).Value = CType(perferaj_fsize.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_x.HasValue = true) Then
                command.Parameters(5).Value = CType(perferaj_location_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_y.HasValue = true) Then
                command.Parameters(6).Value = CType(perferaj_location_y.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_x.HasValue = true) Then
                command.Parameters(7).Value = CType(perferaj_size_x.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_y.HasValue = true) Then
                command.Parameters(8).Value = CType(perferaj_size_y.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (date_adad_fname Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(date_adad_fname,String)
            End If
            If (date_adad_ftype Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(date_adad_ftype,String)
            End If
            If (date_adad_fsize.HasValue = true) Then
                command.Parameters(11).Value = CType(date_adad_fsize.Value,Integer)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_x.HasValue = true) Then
                command.Parameters(12).Value = CType(date_adad_location_x.Value,Integer)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_y.HasValue = true) Then
                command.Parameters(13).Value = CType(date_adad_location_y.Value,Integer)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_x.HasValue = true) Then
                command.Parameters(14).Value = CType(date_adad_size_x.Value,Integer)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_y.HasValue = true) Then
                command.Parameters(15).Value = CType(date_adad_size_y.Value,Integer)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_fname Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(date_horoof_fname,String)
            End If
            If (date_horoof_ftype Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(date_horoof_ftype,String)
            End If
            If (date_horoof_fsize.HasValue = true) Then
                command.Parameters(18).Value = CType(date_horoof_fsize.Value,Integer)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_x.HasValue = true) Then
                command.Parameters(19).Value = CType(date_horoof_location_x.Value,Integer)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_y.HasValue = true) Then
                command.Parameters(20).Value = CType(date_horoof_location_y.Value,Integer)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_x.HasValue = true) Then
                command.Parameters(21).Value = CType(date_horoof_size_x.Value,Integer)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_y.HasValue = true) Then
                command.Parameters(22).Value = CType(date_horoof_size_y.Value,Integer)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_fname Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(qalamkhordegi_fname,String)
            End If
            If (qalamkhordegi_ftype Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(qalamkhordegi_ftype,String)
            End If
            If (qalamkhordegi_fsize.HasValue = true) Then
                command.Parameters(25).Value = CType(qalamkhordegi_fsize.Value,Integer)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_x.HasValue = true) Then
                command.Parameters(26).Value = CType(qalamkhordegi_location_x.Value,Integer)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_y.HasValue = true) Then
                command.Parameters(27).Value = CType(qalamkhordegi_location_y.Value,Integer)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_x.HasValue = true) Then
                command.Parameters(28).Value = CType(qalamkhordegi_size_x.Value,Integer)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_y.HasValue = true) Then
                command.Parameters(29).Value = CType(qalamkhordegi_size_y.Value,Integer)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (darvagh_fname Is Nothing) Then
                command.Parameters(30).Value = Global.System.DBNull.Value
            Else
                command.Parameters(30).Value = CType(darvagh_fname,String)
            End If
            If (darvagh_ftype Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(darvagh_ftype,String)
            End If
            If (darvagh_fsize.HasValue = true) Then
                command.Parameters(32).Value = CType(darvagh_fsize.Value,Integer)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_x.HasValue = true) Then
                command.Parameters(33).Value = CType(darvagh_location_x.Value,Integer)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_y.HasValue = true) Then
                command.Parameters(34).Value = CType(darvagh_location_y.Value,Integer)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_x.HasValue = true) Then
                command.Parameters(35).Value = CType(darvagh_size_x.Value,Integer)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_y.HasValue = true) Then
                command.Parameters(36).Value = CType(darvagh_size_y.Value,Integer)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_fname Is Nothing) Then
                command.Parameters(37).Value = Global.System.DBNull.Value
            Else
                command.Parameters(37).Value = CType(mablaq_horoof_fname,String)
            End If
            If (mablaq_horoof_ftype Is Nothing) Then
                command.Parameters(38).Value = Global.System.DBNull.Value
            Else
                command.Parameters(38).Value = CType(mablaq_horoof_ftype,String)
            End If
            If (mablaq_horoof_fsize.HasValue = true) Then
                command.Parameters(39).Value = CType(mablaq_horoof_fsize.Value,Integer)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_x.HasValue = true) Then
                command.Parameters(40).Value = CType(mablaq_horoof_location_x.Value,Integer)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_y.HasValue = true) Then
                command.Parameters(41).Value = CType(mablaq_horoof_location_y.Value,Integer)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_x.HasValue = true) Then
                command.Parameters(42).Value = CType(mablaq_horoof_size_x.Value,Integer)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_y.HasValue = true) Then
                command.Parameters(43).Value = CType(mablaq_horoof_size_y.Value,Integer)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_fname Is Nothing) Then
                command.Parameters(44).Value = Global.System.DBNull.Value
            Else
                command.Parameters(44).Value = CType(mablaq_adad_fname,String)
            End If
            If (mablaq_adad_ftype Is Nothing) Then
                command.Parameters(45).Value = Global.System.DBNull.Value
            Else
                command.Parameters(45).Value = CType(mablaq_adad_ftype,String)
            End If
            If (mablaq_adad_fsize.HasValue = true) Then
                command.Parameters(46).Value = CType(mablaq_adad_fsize.Value,Integer)
            Else
                command.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_x.HasValue = true) Then
                command.Parameters(47).Value = CType(mablaq_adad_location_x.Value,Integer)
            Else
                command.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_y.HasValue = true) Then
                command.Parameters(48).Value = CType(mablaq_adad_location_y.Value,Integer)
            Else
                command.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_x.HasValue = true) Then
                command.Parameters(49).Value = CType(mablaq_adad_size_x.Value,Integer)
            Else
                command.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_y.HasValue = true) Then
                command.Parameters(50).Value = CType(mablaq_adad_size_y.Value,Integer)
            Else
                command.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_fname Is Nothing) Then
                command.Parameters(51).Value = Global.System.DBNull.Value
            Else
                command.Parameters(51).Value = CType(mablaq_toman_fname,String)
            End If
            If (mablaq_toman_ftype Is Nothing) Then
                command.Parameters(52).Value = Global.System.DBNull.Value
            Else
                command.Parameters(52).Value = CType(mablaq_toman_ftype,String)
            End If
            If (mablaq_toman_fsize.HasValue = true) Then
                command.Parameters(53).Value = CType(mablaq_toman_fsize.Value,Integer)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_x.HasValue = true) Then
                command.Parameters(54).Value = CType(mablaq_toman_location_x.Value,Integer)
            Else
                command.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_y.HasValue = true) Then
                command.Parameters(55).Value = CType(mablaq_toman_location_y.Value,Integer)
            Else
                command.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_x.HasValue = true) Then
                command.Parameters(56).Value = CType(mablaq_toman_size_x.Value,Integer)
            Else
                command.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_y.HasValue = true) Then
                command.Parameters(57).Value = CType(mablaq_toman_size_y.Value,Integer)
            Else
                command.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_fname Is Nothing) Then
                command.Parameters(58).Value = Global.System.DBNull.Value
            Else
                command.Parameters(58).Value = CType(havalehkard_fname,String)
            End If
            If (havalehkard_ftype Is Nothing) Then
                command.Parameters(59).Value = Global.System.DBNull.Value
            Else
                command.Parameters(59).Value = CType(havalehkard_ftype,String)
            End If
            If (havalehkard_fsize.HasValue = true) Then
                command.Parameters(60).Value = CType(havalehkard_fsize.Value,Integer)
            Else
                command.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_x.HasValue = true) Then
                command.Parameters(61).Value = CType(havalehkard_location_x.Value,Integer)
            Else
                command.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_y.HasValue = true) Then
                command.Parameters(62).Value = CType(havalehkard_location_y.Value,Integer)
            Else
                command.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_x.HasValue = true) Then
                command.Parameters(63).Value = CType(havalehkard_size_x.Value,Integer)
            Else
                command.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_y.HasValue = true) Then
                command.Parameters(64).Value = CType(havalehkard_size_y.Value,Integer)
            Else
                command.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (pic_size_x.HasValue = true) Then
                command.Parameters(65).Value = CType(pic_size_x.Value,Integer)
            Else
                command.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (pic_size_y.HasValue = true) Then
                command.Parameters(66).Value = CType(pic_size_y.Value,Integer)
            Else
                command.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (pic_location_x.HasValue = true) Then
                command.Parameters(67).Value = CType(pic_location_x.Value,Integer)
            Else
                command.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (pic_location_y.HasValue = true) Then
                command.Parameters(68).Value = CType(pic_location_y.Value,Integer)
            Else
                command.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(69).Value = CType(Original_cheque_name,String)
            End If
            Dim returnValue As Integer
            If (command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open Then
                command.Connection.Open
            End If
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_darvagh(ByVal darvagh_fname As String, ByVal darvagh_ftype As String, ByVal darvagh_fsize As Global.System.Nullable(Of Integer), ByVal darvagh_location_x As Global.System.Nullable(Of Integer), ByVal darvagh_location_y As Global.System.Nullable(Of Integer), ByVal darvagh_size_x As Global.System.Nullable(Of Integer), ByVal darvagh_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(9)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If (darvagh_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(darvagh_fname,String)
            End If
            If (darvagh_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(darvagh_ftype,String)
            End If
            If (darvagh_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(darvagh_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(darvagh_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(darvagh_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(darvagh_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(darvagh_size_y.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(7).Value = CType(Original_cheque_name,String)
            End If
            Dim returnValue As Integer
            If (command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open Then
                command.Connection.Open
            End If
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_desc(ByVal desc_fname As String, ByVal desc_ftype As String, ByVal desc_fsize As Global.System.Nullable(Of Integer), ByVal desc_location_x As Global.System.Nullable(Of Integer), ByVal desc_location_y As Global.System.Nullable(Of Integer), ByVal desc_size_x As Global.System.Nullable(Of Integer), ByVal desc_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(10)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If (desc_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(desc_fname,String)
            End If
            If (desc_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(desc_ftype,String)
            End If
            If (desc_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(desc_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (desc_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(desc_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (desc_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(desc_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (desc_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(desc_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (desc_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(desc_size_y.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(7).Value = CType(Original_cheque_name,String)
            End If
            Dim returnValue As Integer
            If (command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open Then
                command.Connection.Open
            End If
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_havaleh_kard(ByVal havalehkard_fname As String, ByVal havalehkard_ftype As String, ByVal havalehkard_fsize As Global.System.Nullable(Of Integer), ByVal havalehkard_location_x As Global.System.Nullable(Of Integer), ByVal havalehkard_location_y As Global.System.Nullable(Of Integer), ByVal havalehkard_size_x As Global.System.Nullable(Of Integer), ByVal havalehkard_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(11)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If (havalehkard_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(havalehkard_fname,String)
            End If
            If (havalehkard_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(havalehkard_ftype,String)
            End If
            If (havalehkard_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(havalehkard_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(havalehkard_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(havalehkard_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(havalehkard_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(havalehkard_size_y.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(7).Value = CType(Original_cheque_name,String)
            End If
            Dim returnValue As Integer
            If (command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open Then
                command.Connection.Open
            End If
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery_mablaq_adad(ByVal mablaq_adad_fname As String, ByVal mablaq_adad_ftype As String, ByVal mablaq_adad_fsize As Global.System.Nullable(Of Integer), ByVal mablaq_adad_location_x As Global.System.Nullable(Of Integer), ByVal mablaq_adad_location_y As Global.System.Nullable(Of Integer), ByVal mablaq_adad_size_x As Global.System.Nullable(Of Integer), ByVal mablaq_adad_size_y As Global.System.Nullable(Of Integer), ByVal Original_cheque_name As String) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(12)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If (mablaq_adad_fname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(mablaq_adad_fname,String)
            End If
            If (mablaq_adad_ftype Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(mablaq_adad_ftype,String)
            End If
            If (mablaq_adad_fsize.HasValue = true) Then
                command.Parameters(2).Value = CType(mablaq_adad_fsize.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_x.HasValue = true) Then
                command.Parameters(3).Value = CType(mablaq_adad_location_x.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_y.HasValue = true) Then
                command.Parameters(4).Value = CType(mablaq_adad_location_y.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_x.HasValue = true) Then
                command.Parameters(5).Value = CType(mablaq_adad_size_x.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_y.HasValue = true) Then
                command.Parameters(6).Value = CType(mablaq_adad_size_y.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                command.Parameters(7).Value = CType(Original_cheque_name,String)
            End If
            Dim returnValue As Integer
            If (command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open Then
                command.Connection.Open
            End If
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
    
End Namespace
