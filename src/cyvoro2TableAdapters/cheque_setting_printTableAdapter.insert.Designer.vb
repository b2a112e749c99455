Namespace cyvoro2TableAdapters
    
    Partial Public Class cheque_setting_printTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal desc_size_y As Global.System.Nullable(Of Integer)) As Integer
            If (cheque_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(cheque_name,String)
            End If
            If (path Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(path,String)
            End If
            If (perferaj_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(perferaj_fname,String)
            End If
            If (perferaj_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(perferaj_ftype,String)
            End If
            If (perferaj_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(perferaj_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(perferaj_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (perferaj_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(perferaj_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(perferaj_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (perferaj_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(perferaj_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (date_adad_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(date_adad_fname,String)
            End If
            If (date_adad_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(date_adad_ftype,String)
            End If
            If (date_adad_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(date_adad_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(date_adad_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (date_adad_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(date_adad_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(date_adad_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (date_adad_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(date_adad_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(date_horoof_fname,String)
            End If
            If (date_horoof_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(date_horoof_ftype,String)
            End If
            If (date_horoof_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(date_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(date_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(date_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(date_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (date_horoof_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(date_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(qalamkhordegi_fname,String)
            End If
            If (qalamkhordegi_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(qalamkhordegi_ftype,String)
            End If
            If (qalamkhordegi_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(qalamkhordegi_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(qalamkhordegi_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(qalamkhordegi_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(qalamkhordegi_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (qalamkhordegi_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(qalamkhordegi_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (darvagh_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(darvagh_fname,String)
            End If
            If (darvagh_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(darvagh_ftype,String)
            End If
            If (darvagh_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(darvagh_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(darvagh_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (darvagh_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(darvagh_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(darvagh_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (darvagh_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(darvagh_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(mablaq_horoof_fname,String)
            End If
            If (mablaq_horoof_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(mablaq_horoof_ftype,String)
            End If
            If (mablaq_horoof_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(mablaq_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(mablaq_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(mablaq_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(mablaq_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (mablaq_horoof_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(mablaq_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(mablaq_adad_fname,String)
            End If
            If (mablaq_adad_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(mablaq_adad_ftype,String)
            End If
            If (mablaq_adad_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(mablaq_adad_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(mablaq_adad_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(mablaq_adad_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(mablaq_adad_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (mablaq_adad_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(mablaq_adad_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(mablaq_toman_fname,String)
            End If
            If (mablaq_toman_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(mablaq_toman_ftype,String)
            End If
            If (mablaq_toman_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(mablaq_toman_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(mablaq_toman_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(mablaq_toman_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(mablaq_toman_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (mablaq_toman_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(mablaq_toman_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(havalehkard_fname,String)
            End If
            If (havalehkard_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(havalehkard_ftype,String)
            End If
            If (havalehkard_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(havalehkard_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(havalehkard_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(havalehkard_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(havalehkard_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (havalehkard_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(havalehkard_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (pic_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(pic_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (pic_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(pic_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (pic_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(pic_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (pic_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(pic_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (desc_fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(desc_fname,String)
            End If
            If (desc_ftype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(desc_ftype,String)
            End If
            If (desc_fsize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(desc_fsize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (desc_location_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(desc_location_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (desc_location_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(desc_location_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (desc_size_x.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(desc_size_x.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (desc_size_y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(desc_size_y.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
