Partial Public Class cyvoro2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cheque_settingRow
        Inherits Global.System.Data.DataRow
        
        Private tablecheque_setting As cheque_settingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_adad_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_adad_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_adad_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_adad_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_adad_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_adad_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_adad_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_location_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_adad_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_adad_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_location_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_adad_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_adad_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_adad_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_adad_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_adad_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_adad_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_adad_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_horoof_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_horoof_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_horoof_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_horoof_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_horoof_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_horoof_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_horoof_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_location_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_horoof_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_horoof_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_location_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_horoof_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_horoof_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_horoof_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property date_horoof_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.date_horoof_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_horoof_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.date_horoof_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.qalamkhordegi_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.qalamkhordegi_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.qalamkhordegi_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.qalamkhordegi_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.qalamkhordegi_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.qalamkhordegi_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.qalamkhordegi_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_location_x' in table 'cheque_setting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.qalamkhordegi_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.qalamkhordegi_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_location_y' in table 'cheque_setting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.qalamkhordegi_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.qalamkhordegi_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.qalamkhordegi_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qalamkhordegi_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.qalamkhordegi_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qalamkhordegi_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.qalamkhordegi_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.darvagh_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.darvagh_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.darvagh_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.darvagh_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.darvagh_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.darvagh_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.darvagh_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_location_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.darvagh_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.darvagh_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_location_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.darvagh_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.darvagh_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.darvagh_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.darvagh_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.darvagh_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_horoof_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_horoof_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_horoof_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_horoof_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_horoof_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_horoof_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_horoof_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_location_x' in table 'cheque_setting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_horoof_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_horoof_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_location_y' in table 'cheque_setting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_horoof_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_horoof_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_horoof_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_horoof_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_horoof_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_adad_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_adad_fnameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
