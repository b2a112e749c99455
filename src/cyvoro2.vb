' Typed row classes for the cyvoro2 DataSet, one nested class per table, each reading and writing
' cells of its own row through the column objects of its owning typed table. Property getters cast
' the boxed cell value to the property's type. For columns that may hold nulls, the
' InvalidCastException a DBNull cell causes is rethrown as StrongTypingException, so callers test
' the matching IsXNull function before reading. Each SetXNull method stores DBNull.Value, the
' state that IsXNull then reports as True. moshtariRow and bank_infoRow bind their table field
' once in the constructor right after base construction, and every accessor shown reaches its
' column through that field.
Option Strict Off
Option Explicit On
Partial Public Class cyvoro2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class letterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning letter table, typed so that startColumn, endColumn and g_telColumn can be reached
        ''' without lookup by name; every member of this class dereferences it, so it must refer to
        ''' the row's own table before any of them runs.
        ''' </summary>
        Private tableletter As letterDataTable
        
        ''' <summary>
        ''' Clears the end cell by storing DBNull.Value through the column object rather than the
        ''' column name, so the write still targets the right cell if the column is renamed;
        ''' DataRow.IsNull(endColumn) is True afterwards until a real value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_endNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, the marker ADO.NET uses for an
            ' empty cell.
            Me(Me.tableletter.endColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Answers whether the start cell currently holds DBNull, by delegating to DataRow.IsNull
        ''' with the column object; test this before casting the cell's value, since a DBNull cell
        ''' cannot be cast to a value type or String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstartNull() As Boolean
            Return Me.IsNull(Me.tableletter.startColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the start cell; a following IsstartNull call on the same row returns
        ''' True, which is the round trip callers rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstartNull()
            Me(Me.tableletter.startColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the g_tel cell, same mechanism as IsstartNull: True only while the cell
        ''' holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isg_telNull() As Boolean
            Return Me.IsNull(Me.tableletter.g_telColumn)
        End Function
        
        ''' <summary>
        ''' Empties the g_tel cell; example: after Setg_telNull() Isg_telNull() is True, and
        ''' assigning any value to the cell again makes it False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setg_telNull()
            Me(Me.tableletter.g_telColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class moshtariRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning moshtari table, assigned once in the constructor and read by every property and
        ''' null helper below to reach column objects such as nameColumn or hesab_statusColumn.
        ''' </summary>
        Private tablemoshtari As moshtariDataTable
        
        ''' <summary>
        ''' Friend constructor, so only code in the same assembly can call it; the DataRowBuilder is
        ''' supplied by the table when it makes a new row, which is what attaches this row to that
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first because it connects the row to its table, and the
            ' next line reads Me.Table.
            MyBase.New(rb)
            ' Downcasts the untyped Table to moshtariDataTable; a builder from a table of another
            ' type fails here with InvalidCastException instead of at a later property access.
            Me.tablemoshtari = CType(Me.Table,moshtariDataTable)
        End Sub
        
        ''' <summary>
        ''' num is read with no DBNull handling, unlike every other property of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                ' A boxed Integer unboxes directly; a DBNull cell makes CType throw a plain
                ' InvalidCastException, not the StrongTypingException the other getters raise.
                Return CType(Me(Me.tablemoshtari.numColumn),Integer)
            End Get
            Set
                ' Assignment through the indexer passes the value to the DataTable, which converts
                ' it to the column type and raises its ColumnChanging and ColumnChanged events.
                Me(Me.tablemoshtari.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text property for a nullable column; IsnameNull and SetnameNull are its null companions,
        ''' since this getter cannot return a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                ' Only the cast sits in the Try, so the exception caught can come only from
                ' converting the stored object.
                Try 
                    ' A String cell comes back unchanged, but DBNull has no conversion to String;
                    ' after SetnameNull(), reading name reaches the Catch instead of returning
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tablemoshtari.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps with the original exception as InnerException; the message names
                    ' DBNull for every InvalidCastException caught here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                ' No null check on write; to empty the cell use SetnameNull, which stores
                ' DBNull.Value explicitly.
                Me(Me.tablemoshtari.nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as name: a null family cell surfaces as StrongTypingException, so test
        ''' IsfamilyNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.familyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'family' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.familyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tel is typed String, so a number such as 0211234567 keeps its leading zero; nothing here
        ''' checks its format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.telColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' mobile is held as text like tel; a DBNull cell throws StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.mobileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' add is a String cell with the same DBNull behaviour; its companions are IsaddNull and
        ''' SetaddNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property add() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.addColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' desc, a free text String cell; read it only after IsdescNull returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.descColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' user_name is stored as plain text; the row neither looks it up nor validates it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.user_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' edit_date is exposed as String, so the date travels as text in whatever form was written
        ''' and this row never parses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property edit_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.edit_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edit_date' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.edit_dateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' edit_time is text like edit_date; the two are separate cells, so one can be DBNull while
        ''' the other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property edit_time() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.edit_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edit_time' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.edit_timeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fax, a String cell with the usual DBNull to StrongTypingException translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.faxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' postalcode is kept as text, so leading zeros survive; a null cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property postalcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.postalcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'postalcode' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.postalcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer property over a nullable column: a DBNull cell throws StrongTypingException
        ''' rather than returning 0, so 0 always means a stored zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property etebar_num() As Integer
            Get
                Try 
                    ' CType from Object to Integer unboxes a stored Integer; DBNull is what sends
                    ' control to the Catch.
                    Return CType(Me(Me.tablemoshtari.etebar_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etebar_num' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.etebar_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property etebar_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.etebar_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etebar_name' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.etebar_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' etebar_quantity follows etebar_num: Integer with DBNull handling, so check
        ''' Isetebar_quantityNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property etebar_quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.etebar_quantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etebar_quantity' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.etebar_quantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer amount: values range from -2,147,483,648 to 2,147,483,647, so a caller
        ''' converting 3000000000 to fit this property gets OverflowException before the setter
        ''' runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bedehi_mablaq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.bedehi_mablaqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bedehi_mablaq' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.bedehi_mablaqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' talab_mablaq has the same Integer range and null rules as bedehi_mablaq; the two are
        ''' independent cells, and neither setter reads or changes the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property talab_mablaq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.talab_mablaqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'talab_mablaq' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.talab_mablaqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' hesab_status is a nullable Integer; reading it while the cell is DBNull throws
        ''' StrongTypingException, so Ishesab_statusNull distinguishes an unset status from any
        ''' numeric one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hesab_status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemoshtari.hesab_statusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hesab_status' in table 'moshtari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemoshtari.hesab_statusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True while the name cell holds DBNull; the name getter reads without throwing only when
        ''' this returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.nameColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull.Value into the name cell; IsnameNull turns True, and the name getter throws
        ''' until a value is written back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnameNull()
            Me(Me.tablemoshtari.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for family, through DataRow.IsNull with the typed column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfamilyNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.familyColumn)
        End Function
        
        ''' <summary>
        ''' Empties the family cell with DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfamilyNull()
            Me(Me.tablemoshtari.familyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the tel cell is DBNull; an empty string stored in tel is not null and returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.telColumn)
        End Function
        
        ''' <summary>
        ''' Clears tel by storing DBNull.Value, which differs from writing an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettelNull()
            Me(Me.tablemoshtari.telColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the mobile cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmobileNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.mobileColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in mobile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmobileNull()
            Me(Me.tablemoshtari.mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the add cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaddNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.addColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaddNull()
            Me(Me.tablemoshtari.addColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the desc cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.descColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in desc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescNull()
            Me(Me.tablemoshtari.descColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for user_name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.user_nameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in user_name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_nameNull()
            Me(Me.tablemoshtari.user_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for edit_date, independent of the edit_time cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isedit_dateNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.edit_dateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in edit_date only; edit_time keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setedit_dateNull()
            Me(Me.tablemoshtari.edit_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for edit_time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isedit_timeNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.edit_timeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in edit_time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setedit_timeNull()
            Me(Me.tablemoshtari.edit_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for fax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.faxColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in fax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfaxNull()
            Me(Me.tablemoshtari.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for postalcode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspostalcodeNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.postalcodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in postalcode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpostalcodeNull()
            Me(Me.tablemoshtari.postalcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Needed before reading etebar_num, because the Integer getter has no value it can return
        ''' for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isetebar_numNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.etebar_numColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in etebar_num; a later read of etebar_num throws StrongTypingException,
        ''' while writing 0 would instead read back as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setetebar_numNull()
            Me(Me.tablemoshtari.etebar_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for etebar_name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isetebar_nameNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.etebar_nameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in etebar_name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setetebar_nameNull()
            Me(Me.tablemoshtari.etebar_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for etebar_quantity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isetebar_quantityNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.etebar_quantityColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in etebar_quantity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setetebar_quantityNull()
            Me(Me.tablemoshtari.etebar_quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for bedehi_mablaq; a cell holding 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbedehi_mablaqNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.bedehi_mablaqColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in bedehi_mablaq, which reads differently from an amount of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbedehi_mablaqNull()
            Me(Me.tablemoshtari.bedehi_mablaqColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for talab_mablaq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istalab_mablaqNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.talab_mablaqColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in talab_mablaq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settalab_mablaqNull()
            Me(Me.tablemoshtari.talab_mablaqColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for hesab_status.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishesab_statusNull() As Boolean
            Return Me.IsNull(Me.tablemoshtari.hesab_statusColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in hesab_status, so the getter throws until a status is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethesab_statusNull()
            Me(Me.tablemoshtari.hesab_statusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class bank_infoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning bank_info table, assigned in the constructor and used by every accessor to reach
        ''' its column objects.
        ''' </summary>
        Private tablebank_info As bank_infoDataTable
        
        ''' <summary>
        ''' Same construction order as moshtariRow: the base constructor attaches the row, then the
        ''' table is downcast to bank_infoDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the builder's table is not a bank_infoDataTable.
            Me.tablebank_info = CType(Me.Table,bank_infoDataTable)
        End Sub
        
        ''' <summary>
        ''' Like moshtariRow.num, read with no DBNull handling, so a null cell throws
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property num() As Integer
            Get
                Return CType(Me(Me.tablebank_info.numColumn),Integer)
            End Get
            Set
                Me(Me.tablebank_info.numColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' bank_name, a String cell; a DBNull value is reported as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bank_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablebank_info.bank_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bank_name' in table 'bank_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_info.bank_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' shobe, text with the same DBNull translation as bank_name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shobe() As String
            Get
                Try 
                    Return CType(Me(Me.tablebank_info.shobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shobe' in table 'bank_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_info.shobeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' account_number is held as String, so digits and leading zeros come back exactly as
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property account_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablebank_info.account_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'account_number' in table 'bank_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_info.account_numberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double balance: fractional values are kept, so 1250.75 written here reads back as
        ''' 1250.75.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property first_mojoodi() As Double
            Get
                Try 
                    ' CType to Double unboxes the stored value; a DBNull cell sends control to the
                    ' Catch, which rethrows as StrongTypingException.
                    Return CType(Me(Me.tablebank_info.first_mojoodiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'first_mojoodi' in table 'bank_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebank_info.first_mojoodiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
