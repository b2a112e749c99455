Option Strict Off
Option Explicit On

Namespace cyvoro1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"+ _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class sanad_dasti_goodsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        Private _transaction As Global.System.Data.Odbc.OdbcTransaction
        
        Private _commandCollection() As Global.System.Data.Odbc.OdbcCommand
        
        ''' <summary>
        ''' Nothing in this class reads the flag except its own property; the constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Every new adapter starts with ClearBeforeFill set to True, before any connection,
            ' adapter or command exists.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                ' The adapter is built lazily on first access, so the table mapping is added only
                ' once per instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.Odbc.OdbcConnection
            Get
                ' The connection is created on first read. Later reads return the same object, and
                ' the commands below keep using it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before CommandCollection is read. If that read builds the
                ' commands, InitCommandCollection picks up this new connection through the getter
                ' instead of creating a default one. Reading Adapter here also builds the adapter.
                ' InitAdapter attaches no insert, delete or update commands, so those three
                ' branches do nothing unless such commands were attached by other means.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Both sum queries are repointed at the new connection, so sum_bed and sum_bes
                ' open, query and close whatever connection was assigned last.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.Odbc.OdbcCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.Odbc.OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The loop has no null check. It relies on InitCommandCollection having filled
                ' both array slots. The later Adapter checks always pass because the getter
                ' creates the adapter when it is missing.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Assigning the transaction to each query command makes sum_bed and sum_bes
                    ' run inside it. Assigning Nothing detaches them again.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.Odbc.OdbcCommand()
            Get
                ' The commands are built on first use. Building them reads Connection, which may
                ' in turn create the default connection.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' The adapter gets only a table mapping and no commands of its own. In this class it
            ' serves as a holder that the Connection and Transaction setters inspect.
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Result rows arriving under the default source name "Table" are routed to the
            ' sanad_dasti_goods DataTable. Each of the 15 columns keeps its own name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "sanad_dasti_goods"
            tableMapping.ColumnMappings.Add("num", "num")
            tableMapping.ColumnMappings.Add("sanad_code", "sanad_code")
            tableMapping.ColumnMappings.Add("kol_name", "kol_name")
            tableMapping.ColumnMappings.Add("kol_code", "kol_code")
            tableMapping.ColumnMappings.Add("moeen_name", "moeen_name")
            tableMapping.ColumnMappings.Add("moeen_code", "moeen_code")
            tableMapping.ColumnMappings.Add("code_hesab", "code_hesab")
            tableMapping.ColumnMappings.Add("sharhe_hesab", "sharhe_hesab")
            tableMapping.ColumnMappings.Add("status", "status")
            tableMapping.ColumnMappings.Add("bed_perice", "bed_perice")
            tableMapping.ColumnMappings.Add("bes_perice", "bes_perice")
            tableMapping.ColumnMappings.Add("sys_date", "sys_date")
            tableMapping.ColumnMappings.Add("sys_time", "sys_time")
            tableMapping.ColumnMappings.Add("sys_user", "sys_user")
            tableMapping.ColumnMappings.Add("sa_name", "sa_name")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection string comes from the mainConnectionString application setting.
            ' Whatever public_objects.db_connection returns for that string becomes the shared
            ' connection for both queries.
            Me._connection = public_objects.db_connection(Global.zaltatra.My.MySettings.Default.mainConnectionString)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 1 gives two slots. Slot 0 holds the bed_perice sum and slot 1
            ' holds the bes_perice sum, which sum_bed and sum_bes select by these fixed indexes.
            Me._commandCollection = New Global.System.Data.Odbc.OdbcCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.Odbc.OdbcCommand()
            ' Reading Me.Connection here, rather than the field, ensures a connection exists
            ' before it is attached.
            Me._commandCollection(0).Connection = Me.Connection
            ' ODBC binds the ? marker by position, so the first parameter in the collection
            ' supplies sanad_code, whatever name it is given.
            Me._commandCollection(0).CommandText = "SELECT SUM(bed_perice) FROM sanad_dasti_goods WHERE (sanad_code = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' The parameter is an input of ODBC type Int, matching the Integer argument that
            ' sum_bed writes into Parameters(0).
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("sanad_code", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sanad_code", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT SUM(bes_perice) FROM sanad_dasti_goods WHERE (sanad_code = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("sanad_code", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sanad_code", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function sum_bed(ByVal sanad_code As Integer) As Global.System.Nullable(Of Long)
            ' Both calls reuse the same command object from slot 0, so its parameter value
            ' persists until the next call overwrites it.
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(0)
            command.Parameters(0).Value = CType(sanad_code,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Testing the Open bit means the connection is opened only when the caller has not
            ' already opened it.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Only a connection that started Closed is closed again. For example, if a caller
                ' opened the connection and set a transaction, the connection stays open after
                ' this call. The Finally block closes it even when ExecuteScalar throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' SUM over zero matching rows yields SQL NULL, which arrives as DBNull. In that case
            ' the result is an empty Nullable with HasValue False rather than 0. For example, a
            ' sanad_code with no rows returns no value.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                ' CType converts the boxed scalar at run time, so a sum returned as Decimal or
                ' Integer still becomes a Long. A fractional Decimal sum would be rounded to a
                ' whole number.
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function sum_bes(ByVal sanad_code As Integer) As Global.System.Nullable(Of Long)
            ' This method follows the same open, execute, restore and convert steps as sum_bed,
            ' but uses slot 1, which sums bes_perice for the given sanad_code.
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(sanad_code,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' As in sum_bed, the connection is closed only if this method opened it, keeping
                ' an open transaction usable by the caller.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' An empty result set again gives an empty Nullable rather than zero, so callers must
            ' check HasValue before using the total.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
    End Class
    
End Namespace
