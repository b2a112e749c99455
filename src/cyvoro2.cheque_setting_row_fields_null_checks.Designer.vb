Option Strict Off
Option Explicit On

Partial Public Class cyvoro2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cheque_settingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_adad_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_adad_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_adad_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_adad_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_adad_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_location_x' in table 'cheque_setting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_adad_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_adad_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_location_y' in table 'cheque_setting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_adad_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_adad_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_adad_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_adad_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_adad_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_toman_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_toman_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_toman_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_toman_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_toman_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_toman_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_toman_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_location_x' in table 'cheque_setting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_toman_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_toman_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_location_y' in table 'cheque_setting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_toman_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_toman_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_toman_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.mablaq_toman_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.mablaq_toman_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.havalehkard_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_fname' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.havalehkard_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.havalehkard_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_ftype' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.havalehkard_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.havalehkard_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_fsize' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.havalehkard_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.havalehkard_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_location_x' in table 'cheque_setting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.havalehkard_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.havalehkard_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_location_y' in table 'cheque_setting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.havalehkard_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.havalehkard_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.havalehkard_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.havalehkard_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.havalehkard_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.pic_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_size_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.pic_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.pic_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_size_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.pic_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.pic_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_location_x' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.pic_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting.pic_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_location_y' in table 'cheque_setting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting.pic_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issize_tempNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.size_tempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsize_tempNull()
            Me(Me.tablecheque_setting.size_tempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspathNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.pathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpathNull()
            Me(Me.tablecheque_setting.pathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.perferaj_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_fnameNull()
            Me(Me.tablecheque_setting.perferaj_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.perferaj_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_ftypeNull()
            Me(Me.tablecheque_setting.perferaj_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.perferaj_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_fsizeNull()
            Me(Me.tablecheque_setting.perferaj_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.perferaj_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_location_xNull()
            Me(Me.tablecheque_setting.perferaj_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.perferaj_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_location_yNull()
            Me(Me.tablecheque_setting.perferaj_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.perferaj_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_size_xNull()
            Me(Me.tablecheque_setting.perferaj_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isperferaj_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.perferaj_size_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setperferaj_size_yNull()
            Me(Me.tablecheque_setting.perferaj_size_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_fnameNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_adad_fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_fnameNull()
            Me(Me.tablecheque_setting.date_adad_fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_ftypeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_adad_ftypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_ftypeNull()
            Me(Me.tablecheque_setting.date_adad_ftypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_fsizeNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_adad_fsizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_fsizeNull()
            Me(Me.tablecheque_setting.date_adad_fsizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_location_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_adad_location_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_location_xNull()
            Me(Me.tablecheque_setting.date_adad_location_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_location_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_adad_location_yColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_location_yNull()
            Me(Me.tablecheque_setting.date_adad_location_yColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_size_xNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_adad_size_xColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdate_adad_size_xNull()
            Me(Me.tablecheque_setting.date_adad_size_xColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdate_adad_size_yNull() As Boolean
            Return Me.IsNull(Me.tablecheque_setting.date_adad_size_yColumn)
        End Function
        
    End Class
    
End Class
