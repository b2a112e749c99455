Namespace cyvoro2TableAdapters
    
    Partial Public Class cheque_setting_printTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal cheque_name As String,  _
                    ByVal path As String,  _
                    ByVal perferaj_fname As String,  _
                    ByVal perferaj_ftype As String,  _
                    ByVal perferaj_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal perferaj_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal perferaj_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal perferaj_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal perferaj_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal date_adad_fname As String,  _
                    ByVal date_adad_ftype As String,  _
                    ByVal date_adad_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal date_adad_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal date_adad_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal date_adad_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal date_adad_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal date_horoof_fname As String,  _
                    ByVal date_horoof_ftype As String,  _
                    ByVal date_horoof_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal date_horoof_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal date_horoof_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal date_horoof_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal date_horoof_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal qalamkhordegi_fname As String,  _
                    ByVal qalamkhordegi_ftype As String,  _
                    ByVal qalamkhordegi_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal qalamkhordegi_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal qalamkhordegi_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal qalamkhordegi_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal qalamkhordegi_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal darvagh_fname As String,  _
                    ByVal darvagh_ftype As String,  _
                    ByVal darvagh_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal darvagh_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal darvagh_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal darvagh_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal darvagh_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_fname As String,  _
                    ByVal mablaq_horoof_ftype As String,  _
                    ByVal mablaq_horoof_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_horoof_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_adad_fname As String,  _
                    ByVal mablaq_adad_ftype As String,  _
                    ByVal mablaq_adad_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_adad_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_adad_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_adad_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_adad_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_fname As String,  _
                    ByVal mablaq_toman_ftype As String,  _
                    ByVal mablaq_toman_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal mablaq_toman_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal havalehkard_fname As String,  _
                    ByVal havalehkard_ftype As String,  _
                    ByVal havalehkard_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal havalehkard_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal havalehkard_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal havalehkard_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal havalehkard_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal pic_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal pic_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal pic_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal pic_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal desc_fname As String,  _
                    ByVal desc_ftype As String,  _
                    ByVal desc_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal desc_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal desc_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal desc_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal desc_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cheque_name As String,  _
                    ByVal Original_path As String,  _
                    ByVal Original_perferaj_fname As String,  _
                    ByVal Original_perferaj_ftype As String,  _
                    ByVal Original_perferaj_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_perferaj_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_perferaj_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_perferaj_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_perferaj_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_adad_fname As String,  _
                    ByVal Original_date_adad_ftype As String,  _
                    ByVal Original_date_adad_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_adad_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_adad_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_adad_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_adad_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_horoof_fname As String,  _
                    ByVal Original_date_horoof_ftype As String,  _
                    ByVal Original_date_horoof_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_horoof_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_horoof_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_horoof_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_date_horoof_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_qalamkhordegi_fname As String,  _
                    ByVal Original_qalamkhordegi_ftype As String,  _
                    ByVal Original_qalamkhordegi_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_qalamkhordegi_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_qalamkhordegi_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_qalamkhordegi_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_qalamkhordegi_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_darvagh_fname As String,  _
                    ByVal Original_darvagh_ftype As String,  _
                    ByVal Original_darvagh_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_darvagh_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_darvagh_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_darvagh_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_darvagh_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_horoof_fname As String,  _
                    ByVal Original_mablaq_horoof_ftype As String,  _
                    ByVal Original_mablaq_horoof_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_horoof_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_horoof_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_horoof_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_horoof_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_adad_fname As String,  _
                    ByVal Original_mablaq_adad_ftype As String,  _
                    ByVal Original_mablaq_adad_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_adad_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_adad_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_adad_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_adad_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_toman_fname As String,  _
                    ByVal Original_mablaq_toman_ftype As String,  _
                    ByVal Original_mablaq_toman_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_toman_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_toman_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_toman_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mablaq_toman_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_havalehkard_fname As String,  _
                    ByVal Original_havalehkard_ftype As String,  _
                    ByVal Original_havalehkard_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_havalehkard_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_havalehkard_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_havalehkard_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_havalehkard_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_pic_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_pic_size_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_pic_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_pic_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_desc_fname As String,  _
                    ByVal Original_desc_ftype As String,  _
                    ByVal Original_desc_fsize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_desc_location_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_desc_location_y As Global.System.Nullable(Of Integer),  _
                    ByVal Original_desc_size_x As Global.System.Nullable(Of Integer),  _
                    ByVal Original_desc_size_y As Global.System.Nullable(Of Integer)) As Integer
            If (cheque_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(cheque_name,String)
            End If
            If (path Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(path,String)
            End If
            If (perferaj_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(perferaj_fname,String)
            End If
            If (perferaj_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(perferaj_ftype,String)
            End If
            If (perferaj_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(perferaj_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(perferaj_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(perferaj_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(perferaj_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(perferaj_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (date_adad_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(date_adad_fname,String)
            End If
            If (date_adad_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(date_adad_ftype,String)
            End If
            If (date_adad_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(date_adad_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(date_adad_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(date_adad_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(date_adad_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(date_adad_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(date_horoof_fname,String)
            End If
            If (date_horoof_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(date_horoof_ftype,String)
            End If
            If (date_horoof_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(date_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(date_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(date_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(date_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(date_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(qalamkhordegi_fname,String)
            End If
            If (qalamkhordegi_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(qalamkhordegi_ftype,String)
            End If
            If (qalamkhordegi_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(qalamkhordegi_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(qalamkhordegi_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(qalamkhordegi_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(qalamkhordegi_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(qalamkhordegi_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (darvagh_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(darvagh_fname,String)
            End If
            If (darvagh_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(darvagh_ftype,String)
            End If
            If (darvagh_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(darvagh_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(darvagh_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(darvagh_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(darvagh_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(darvagh_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(mablaq_horoof_fname,String)
            End If
            If (mablaq_horoof_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(mablaq_horoof_ftype,String)
            End If
            If (mablaq_horoof_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(mablaq_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(mablaq_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(mablaq_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(mablaq_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(mablaq_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(mablaq_adad_fname,String)
            End If
            If (mablaq_adad_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(mablaq_adad_ftype,String)
            End If
            If (mablaq_adad_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(mablaq_adad_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(mablaq_adad_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(mablaq_adad_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(mablaq_adad_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(mablaq_adad_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(mablaq_toman_fname,String)
            End If
            If (mablaq_toman_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(mablaq_toman_ftype,String)
            End If
            If (mablaq_toman_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(mablaq_toman_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(mablaq_toman_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(mablaq_toman_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(mablaq_toman_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(mablaq_toman_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(havalehkard_fname,String)
            End If
            If (havalehkard_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(havalehkard_ftype,String)
            End If
            If (havalehkard_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(havalehkard_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(havalehkard_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(havalehkard_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(havalehkard_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(havalehkard_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (pic_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(pic_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (pic_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(pic_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (pic_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(pic_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (pic_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(pic_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (desc_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(desc_fname,String)
            End If
            If (desc_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(desc_ftype,String)
            End If
            If (desc_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(desc_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (desc_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(desc_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (desc_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(desc_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (desc_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(desc_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (desc_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(desc_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_cheque_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_cheque_name,String)
            End If
            If (Original_path Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_path,String)
            End If
            If (Original_perferaj_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_perferaj_fname,String)
            End If
            If (Original_perferaj_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_perferaj_ftype,String)
            End If
            If (Original_perferaj_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_perferaj_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_perferaj_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_perferaj_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_perferaj_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_perferaj_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_perferaj_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_perferaj_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_perferaj_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_perferaj_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_date_adad_fname,String)
            End If
            If (Original_date_adad_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_date_adad_ftype,String)
            End If
            If (Original_date_adad_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_date_adad_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_date_adad_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_date_adad_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_date_adad_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_date_adad_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_date_horoof_fname,String)
            End If
            If (Original_date_horoof_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_date_horoof_ftype,String)
            End If
            If (Original_date_horoof_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_date_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_date_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_date_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_date_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_date_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_qalamkhordegi_fname,String)
            End If
            If (Original_qalamkhordegi_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_qalamkhordegi_ftype,String)
            End If
            If (Original_qalamkhordegi_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_qalamkhordegi_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_qalamkhordegi_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_qalamkhordegi_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_qalamkhordegi_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_qalamkhordegi_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_darvagh_fname,String)
            End If
            If (Original_darvagh_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_darvagh_ftype,String)
            End If
            If (Original_darvagh_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_darvagh_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_darvagh_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_darvagh_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_darvagh_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_darvagh_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_mablaq_horoof_fname,String)
            End If
            If (Original_mablaq_horoof_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_mablaq_horoof_ftype,String)
            End If
            If (Original_mablaq_horoof_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_mablaq_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_mablaq_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_mablaq_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_mablaq_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_mablaq_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_mablaq_adad_fname,String)
            End If
            If (Original_mablaq_adad_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_mablaq_adad_ftype,String)
            End If
            If (Original_mablaq_adad_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_mablaq_adad_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_mablaq_adad_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_mablaq_adad_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_mablaq_adad_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_mablaq_adad_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_mablaq_toman_fname,String)
            End If
            If (Original_mablaq_toman_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_mablaq_toman_ftype,String)
            End If
            If (Original_mablaq_toman_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_mablaq_toman_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_mablaq_toman_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_mablaq_toman_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_mablaq_toman_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_mablaq_toman_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_havalehkard_fname,String)
            End If
            If (Original_havalehkard_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_havalehkard_ftype,String)
            End If
            If (Original_havalehkard_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_havalehkard_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_havalehkard_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_havalehkard_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_havalehkard_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_havalehkard_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_pic_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_pic_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_pic_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_pic_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_pic_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_pic_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_pic_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_pic_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_fname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_desc_fname,String)
            End If
            If (Original_desc_ftype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_desc_ftype,String)
            End If
            If (Original_desc_fsize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_desc_fsize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_location_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_desc_location_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_location_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_desc_location_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_size_x.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_desc_size_x.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_size_y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_desc_size_y.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
