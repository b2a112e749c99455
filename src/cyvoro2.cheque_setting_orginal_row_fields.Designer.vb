Option Strict Off
Option Explicit On

Partial Public Class cyvoro2
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cheque_setting_orginalRow
        Inherits Global.System.Data.DataRow
        
        Private tablecheque_setting_orginal As cheque_setting_orginalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.darvagh_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_ftype' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.darvagh_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.darvagh_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_fsize' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.darvagh_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.darvagh_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_location_x' in table 'cheque_setting_orginal' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.darvagh_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.darvagh_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_location_y' in table 'cheque_setting_orginal' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.darvagh_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.darvagh_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_size_x' in table 'cheque_setting_orginal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.darvagh_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property darvagh_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.darvagh_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'darvagh_size_y' in table 'cheque_setting_orginal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.darvagh_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_horoof_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_fname' in table 'cheque_setting_orginal' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_horoof_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_horoof_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_ftype' in table 'cheque_setting_orginal' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_horoof_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_horoof_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_fsize' in table 'cheque_setting_orginal' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_horoof_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_horoof_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_location_x' in table 'cheque_setting_origina"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_horoof_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_horoof_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_location_y' in table 'cheque_setting_origina"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_horoof_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_horoof_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_size_x' in table 'cheque_setting_orginal' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_horoof_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_horoof_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_horoof_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_horoof_size_y' in table 'cheque_setting_orginal' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_horoof_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_adad_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_fname' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_adad_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_adad_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_ftype' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_adad_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_adad_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_fsize' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_adad_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_adad_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_location_x' in table 'cheque_setting_orginal' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_adad_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_adad_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_location_y' in table 'cheque_setting_orginal' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_adad_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_adad_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_size_x' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_adad_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_adad_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_adad_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_adad_size_y' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_adad_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_toman_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_fname' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_toman_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_toman_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_ftype' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_toman_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_toman_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_fsize' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_toman_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_toman_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_location_x' in table 'cheque_setting_orginal' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_toman_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_toman_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_location_y' in table 'cheque_setting_orginal' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_toman_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_toman_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_size_x' in table 'cheque_setting_orginal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_toman_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mablaq_toman_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.mablaq_toman_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mablaq_toman_size_y' in table 'cheque_setting_orginal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.mablaq_toman_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_fname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.havalehkard_fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_fname' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.havalehkard_fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_ftype() As String
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.havalehkard_ftypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_ftype' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.havalehkard_ftypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_fsize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.havalehkard_fsizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_fsize' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.havalehkard_fsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_location_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.havalehkard_location_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_location_x' in table 'cheque_setting_orginal' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.havalehkard_location_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_location_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.havalehkard_location_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_location_y' in table 'cheque_setting_orginal' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.havalehkard_location_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.havalehkard_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_size_x' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.havalehkard_size_xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property havalehkard_size_y() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.havalehkard_size_yColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'havalehkard_size_y' in table 'cheque_setting_orginal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.havalehkard_size_yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pic_size_x() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecheque_setting_orginal.pic_size_xColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pic_size_x' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque_setting_orginal.pic_size_xColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
