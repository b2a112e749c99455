Option Strict Off
Option Explicit On

Namespace cyvoro2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"+ _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class cheque_setting_printTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The adapter behind Fillby_name, every Update overload and Delete. It starts as Nothing
        ''' and is created only through the Adapter property, so the table mapping and the insert,
        ''' update and delete commands exist once per instance and keep their parameter objects
        ''' between calls. WithEvents lets a Handles clause in this class react to the adapter's
        ''' events, such as RowUpdating and RowUpdated, which DbDataAdapter raises for each row that
        ''' Update sends to the database.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        ''' <summary>
        ''' The one connection shared by every command this class builds. InitAdapter binds its
        ''' three commands to it by reading the Connection property, and the Connection setter
        ''' rebinds all commands when a caller supplies another connection. It stays Nothing until
        ''' the Connection getter first runs InitConnection or the setter assigns a value.
        ''' </summary>
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        ''' <summary>
        ''' The transaction the commands are enlisted in. It changes only through the Transaction
        ''' setter, which copies it onto every command at that moment. Committing, rolling back and
        ''' disposing it stay with whoever began it; this class only hands it to the commands.
        ''' </summary>
        Private _transaction As Global.System.Data.Odbc.OdbcTransaction
        
        ''' <summary>
        ''' Commands kept outside the adapter's insert, update and delete commands, filled in on
        ''' first read of CommandCollection. Fillby_name takes entry 0 as the adapter's select
        ''' command, and both the Connection and Transaction setters walk every entry, so each entry
        ''' shares the connection and transaction of the adapter's own commands.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.Odbc.OdbcCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. Fillby_name reads it on each call to decide whether
        ''' the target table is emptied before new rows are loaded. The constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Only the Component base is set up here. Adapter, connection and command collection
            ' are all created lazily on first use, so building an instance reads no settings and
            ' opens no database connection.
            MyBase.New
            ' With True as the default, each Fillby_name call replaces the table's rows instead of
            ' adding to them. A caller can set False to load the rows for several names into the
            ' same table one after another.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                ' First read builds the adapter through InitAdapter, including the 76-column
                ' mapping and 151, 76 and 227 parameters on the delete, insert and update
                ' commands. Later reads return that same object, so values written into
                ' DeleteCommand parameters by Delete stay there until the next call overwrites
                ' them.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                ' Protected Friend, so derived classes and code in the same assembly can reach the
                ' adapter, for example to attach handlers or to adjust its commands after
                ' creation.
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.Odbc.OdbcConnection
            Get
                ' On first read InitConnection creates the connection. If the setter has already
                ' stored a connection, it is returned and InitConnection never runs. Setting
                ' Nothing through the setter makes the next read create a fresh one.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before Adapter is touched below. If the adapter does not
                ' exist yet, reading Adapter runs InitAdapter, which reads Connection and
                ' therefore binds the new commands to this value rather than to a connection from
                ' InitConnection.
                Me._connection = value
                ' Each adapter command is rebound separately. The Nothing checks leave a command
                ' alone if a caller has removed it from the adapter, so only commands that exist
                ' are moved to the new connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection here builds the array if needed, so the select used by
                ' Fillby_name always ends up on the same connection as the adapter's commands.
                ' Entries that are Nothing are skipped.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        ' The element is cast to OdbcCommand before its Connection is set, so the
                        ' ODBC-specific property is assigned directly.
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
                ' Returns only the stored value. Unlike Adapter, Connection and CommandCollection,
                ' nothing is created lazily here, so the result is Nothing until the setter has
                ' run.
                Return Me._transaction
            End Get
            Set
                ' The value, which may be Nothing to leave a transaction, is stored first and then
                ' copied to every command. In ADO.NET, a command that runs on a connection with a
                ' pending local transaction must carry that transaction, or execution fails with
                ' an InvalidOperationException. This setter is what keeps Fillby_name, Update and
                ' Delete runnable while a transaction is open.
                Me._transaction = value
                Dim i As Integer = 0
                ' Every entry of CommandCollection receives the transaction, including entry 0,
                ' which Fillby_name uses as the select command. Reading CommandCollection here
                ' also creates the array if it did not exist yet.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The adapter's delete, insert and update commands follow, so rows written by
                ' Update, and the direct call in Delete, run inside the caller's transaction.
                ' Reading Adapter here creates it if needed, so a transaction set before any fill
                ' still reaches all three commands.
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
                ' The array is built on first access only. Fillby_name and both setters always go
                ' through this property and never read the field directly, so the array exists
                ' whenever they index or loop over it.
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
                ' Read by Fillby_name on every call, so a change takes effect on the next fill and
                ' does not touch rows that are already loaded.
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' The adapter is built in four steps: one table mapping, then delete, insert and
            ' update commands whose SQL uses positional ? markers. ODBC binds parameters by
            ' position, not by name, so each block of Parameters.Add calls must follow the marker
            ' order of its CommandText exactly. Moving, adding or removing one Add line shifts
            ' every later value onto the wrong column, with no error until the database rejects a
            ' type or silently matches nothing.
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            ' The mapping links the result set the adapter calls Table to the DataSet table
            ' cheque_setting_print, and each database column to a DataColumn. DbDataAdapter
            ' consults it while loading rows in Fill and while reading row values into parameters
            ' during Update.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Table is the name DbDataAdapter gives the first result set of a query when no other
            ' source name is supplied, so this mapping applies to what the select command returns.
            tableMapping.SourceTable = "Table"
            ' This must equal the TableName of the typed table. Update(dataSet) at the end of the
            ' class passes the same name to pick the table whose changes are written.
            tableMapping.DataSetTable = "cheque_setting_print"
            ' In each pair the first argument is the name that comes back from the database and
            ' the second is the DataColumn name. Here all 76 pairs are identical; renaming a
            ' column on only one side breaks the link for that column.
            tableMapping.ColumnMappings.Add("cheque_name", "cheque_name")
            tableMapping.ColumnMappings.Add("path", "path")
            tableMapping.ColumnMappings.Add("perferaj_fname", "perferaj_fname")
            tableMapping.ColumnMappings.Add("perferaj_ftype", "perferaj_ftype")
            tableMapping.ColumnMappings.Add("perferaj_fsize", "perferaj_fsize")
            tableMapping.ColumnMappings.Add("perferaj_location_x", "perferaj_location_x")
            tableMapping.ColumnMappings.Add("perferaj_location_y", "perferaj_location_y")
            tableMapping.ColumnMappings.Add("perferaj_size_x", "perferaj_size_x")
            tableMapping.ColumnMappings.Add("perferaj_size_y", "perferaj_size_y")
            tableMapping.ColumnMappings.Add("date_adad_fname", "date_adad_fname")
            tableMapping.ColumnMappings.Add("date_adad_ftype", "date_adad_ftype")
            tableMapping.ColumnMappings.Add("date_adad_fsize", "date_adad_fsize")
            tableMapping.ColumnMappings.Add("date_adad_location_x", "date_adad_location_x")
            tableMapping.ColumnMappings.Add("date_adad_location_y", "date_adad_location_y")
            tableMapping.ColumnMappings.Add("date_adad_size_x", "date_adad_size_x")
            tableMapping.ColumnMappings.Add("date_adad_size_y", "date_adad_size_y")
            tableMapping.ColumnMappings.Add("date_horoof_fname", "date_horoof_fname")
            tableMapping.ColumnMappings.Add("date_horoof_ftype", "date_horoof_ftype")
            tableMapping.ColumnMappings.Add("date_horoof_fsize", "date_horoof_fsize")
            tableMapping.ColumnMappings.Add("date_horoof_location_x", "date_horoof_location_x")
            tableMapping.ColumnMappings.Add("date_horoof_location_y", "date_horoof_location_y")
            tableMapping.ColumnMappings.Add("date_horoof_size_x", "date_horoof_size_x")
            tableMapping.ColumnMappings.Add("date_horoof_size_y", "date_horoof_size_y")
            tableMapping.ColumnMappings.Add("qalamkhordegi_fname", "qalamkhordegi_fname")
            tableMapping.ColumnMappings.Add("qalamkhordegi_ftype", "qalamkhordegi_ftype")
            tableMapping.ColumnMappings.Add("qalamkhordegi_fsize", "qalamkhordegi_fsize")
            tableMapping.ColumnMappings.Add("qalamkhordegi_location_x", "qalamkhordegi_location_x")
            tableMapping.ColumnMappings.Add("qalamkhordegi_location_y", "qalamkhordegi_location_y")
            tableMapping.ColumnMappings.Add("qalamkhordegi_size_x", "qalamkhordegi_size_x")
            tableMapping.ColumnMappings.Add("qalamkhordegi_size_y", "qalamkhordegi_size_y")
            tableMapping.ColumnMappings.Add("darvagh_fname", "darvagh_fname")
            tableMapping.ColumnMappings.Add("darvagh_ftype", "darvagh_ftype")
            tableMapping.ColumnMappings.Add("darvagh_fsize", "darvagh_fsize")
            tableMapping.ColumnMappings.Add("darvagh_location_x", "darvagh_location_x")
            tableMapping.ColumnMappings.Add("darvagh_location_y", "darvagh_location_y")
            tableMapping.ColumnMappings.Add("darvagh_size_x", "darvagh_size_x")
            tableMapping.ColumnMappings.Add("darvagh_size_y", "darvagh_size_y")
            tableMapping.ColumnMappings.Add("mablaq_horoof_fname", "mablaq_horoof_fname")
            tableMapping.ColumnMappings.Add("mablaq_horoof_ftype", "mablaq_horoof_ftype")
            tableMapping.ColumnMappings.Add("mablaq_horoof_fsize", "mablaq_horoof_fsize")
            tableMapping.ColumnMappings.Add("mablaq_horoof_location_x", "mablaq_horoof_location_x")
            tableMapping.ColumnMappings.Add("mablaq_horoof_location_y", "mablaq_horoof_location_y")
            tableMapping.ColumnMappings.Add("mablaq_horoof_size_x", "mablaq_horoof_size_x")
            tableMapping.ColumnMappings.Add("mablaq_horoof_size_y", "mablaq_horoof_size_y")
            tableMapping.ColumnMappings.Add("mablaq_adad_fname", "mablaq_adad_fname")
            tableMapping.ColumnMappings.Add("mablaq_adad_ftype", "mablaq_adad_ftype")
            tableMapping.ColumnMappings.Add("mablaq_adad_fsize", "mablaq_adad_fsize")
            tableMapping.ColumnMappings.Add("mablaq_adad_location_x", "mablaq_adad_location_x")
            tableMapping.ColumnMappings.Add("mablaq_adad_location_y", "mablaq_adad_location_y")
            tableMapping.ColumnMappings.Add("mablaq_adad_size_x", "mablaq_adad_size_x")
            tableMapping.ColumnMappings.Add("mablaq_adad_size_y", "mablaq_adad_size_y")
            tableMapping.ColumnMappings.Add("mablaq_toman_fname", "mablaq_toman_fname")
            tableMapping.ColumnMappings.Add("mablaq_toman_ftype", "mablaq_toman_ftype")
            tableMapping.ColumnMappings.Add("mablaq_toman_fsize", "mablaq_toman_fsize")
            tableMapping.ColumnMappings.Add("mablaq_toman_location_x", "mablaq_toman_location_x")
            tableMapping.ColumnMappings.Add("mablaq_toman_location_y", "mablaq_toman_location_y")
            tableMapping.ColumnMappings.Add("mablaq_toman_size_x", "mablaq_toman_size_x")
            tableMapping.ColumnMappings.Add("mablaq_toman_size_y", "mablaq_toman_size_y")
            tableMapping.ColumnMappings.Add("havalehkard_fname", "havalehkard_fname")
            tableMapping.ColumnMappings.Add("havalehkard_ftype", "havalehkard_ftype")
            tableMapping.ColumnMappings.Add("havalehkard_fsize", "havalehkard_fsize")
            tableMapping.ColumnMappings.Add("havalehkard_location_x", "havalehkard_location_x")
            tableMapping.ColumnMappings.Add("havalehkard_location_y", "havalehkard_location_y")
            tableMapping.ColumnMappings.Add("havalehkard_size_x", "havalehkard_size_x")
            tableMapping.ColumnMappings.Add("havalehkard_size_y", "havalehkard_size_y")
            ' The four pic columns come as size_x, size_y, location_x, location_y, the reverse of
            ' the location-then-size order used in every other group. The same order appears in
            ' all three commands and in the Delete signature, and positions below depend on it.
            tableMapping.ColumnMappings.Add("pic_size_x", "pic_size_x")
            tableMapping.ColumnMappings.Add("pic_size_y", "pic_size_y")
            tableMapping.ColumnMappings.Add("pic_location_x", "pic_location_x")
            tableMapping.ColumnMappings.Add("pic_location_y", "pic_location_y")
            ' The desc group follows the seven-column pattern of the other groups: fname and ftype
            ' as text, then fsize, location_x, location_y, size_x and size_y as numbers. These are
            ' the last seven columns, numbers 69 to 75 when cheque_name is counted as 0.
            tableMapping.ColumnMappings.Add("desc_fname", "desc_fname")
            tableMapping.ColumnMappings.Add("desc_ftype", "desc_ftype")
            tableMapping.ColumnMappings.Add("desc_fsize", "desc_fsize")
            tableMapping.ColumnMappings.Add("desc_location_x", "desc_location_x")
            tableMapping.ColumnMappings.Add("desc_location_y", "desc_location_y")
            tableMapping.ColumnMappings.Add("desc_size_x", "desc_size_x")
            tableMapping.ColumnMappings.Add("desc_size_y", "desc_size_y")
            ' Registered once on the adapter; both Fill and Update resolve columns through it, so
            ' every later change to column names belongs here as well.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The adapter runs this command for each row in the Deleted state during Update,
            ' filling parameters from the row's Original values. The Delete function reuses the
            ' same object with values passed in directly.
            Me._adapter.DeleteCommand = New Global.System.Data.Odbc.OdbcCommand()
            ' Reading Connection here runs InitConnection when no connection exists yet, so all
            ' three commands share one connection object with CommandCollection.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' A row is deleted only if cheque_name equals the original name and every other column
            ' still equals its original value, so a row changed by someone else since it was
            ' loaded is left alone. Each other column uses two markers: (? = 1 AND col IS NULL) OR
            ' (col = ?). In SQL, col = NULL is never true, so the flag decides NULL matches. Flag
            ' 1 with a DBNull value matches only a NULL column; flag 0 with a value skips the IS
            ' NULL branch and compares by equality. That makes 1 + 75 × 2 = 151 markers.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `cheque_setting_print` WHERE ((`cheque_name` = ?) AND ((? = 1 AND `path` IS NULL) OR (`path` = ?)) AND ((? = 1 AND `perferaj_fname` IS NULL) OR (`perferaj_fname` = ?)) AND ((? = 1 AND `perferaj_ftype` IS NULL) OR (`perferaj_ftype` = ?)) AND ((? = 1 AND `perferaj_fsize` IS NULL) OR (`perferaj_fsize` = ?)) AND ((? = 1 AND `perferaj_location_x` IS NULL) OR (`perferaj_location_x` = ?)) AND ((? = 1 AND `perferaj_location_y` IS NULL) OR (`perferaj_location_y` = ?)) AND ((? = 1 AND `perferaj_size_x` IS NULL) OR (`perferaj_size_x` = ?)) AND ((? = 1 AND `perferaj_size_y` IS NULL) OR (`perferaj_size_y` = ?)) AND ((? = 1 AND `date_adad_fname` IS NULL) OR (`date_adad_fname` = ?)) AND ((? = 1 AND `date_adad_ftype` IS NULL) OR (`date_adad_ftype` = ?)) AND ((? = 1 AND `date_adad_fsize` IS NULL) OR (`date_adad_fsize` = ?)) AND ((? = 1 AND `date_adad_location_x` IS NULL) OR (`date_adad_location_x` = ?)) AND ((? = 1 AND `date_adad_location_y` IS NULL) OR (`date_adad_location_y` = ?)) AND ((? = 1 AND `date_adad_size_x` IS NULL) OR (`date_adad_size_x` = ?)) AND ((? = 1 AND `date_adad_size_y` IS NULL) OR (`date_adad_size_y` = ?)) AND ((? = 1 AND `date_horoof_fname` IS NULL) OR (`date_horoof_fname` = ?)) AND ((? = 1 AND `date_horoof_ftype` IS NULL) OR (`date_horoof_ftype` = ?)) AND ((? = 1 AND `date_horoof_fsize` IS NULL) OR (`date_horoof_fsize` = ?)) AND ((? = 1 AND `date_horoof_location_x` IS NULL) OR (`date_horoof_location_x` = ?)) AND ((? = 1 AND `date_horoof_location_y` IS NULL) OR (`date_horoof_location_y` = ?)) AND ((? = 1 AND `date_horoof_size_x` IS NULL) OR (`date_horoof_size_x` = ?)) AND ((? = 1 AND `date_horoof_size_y` IS NULL) OR (`date_horoof_size_y` = ?)) AND ((? = 1 AND `qalamkhordegi_fname` IS NULL) OR (`qalamkhordegi_fname` = ?)) AND ((? = 1 AND `qalamkhordegi_ftype` IS NULL) OR (`qalamkhordegi_ftype` = ?)) AND ((? = 1 AND `qalamkhordegi_fsize` IS NULL) OR (`qalamkhordegi_fsize` = ?)) AND ((? = 1 AND `qalamkhordegi_location_x` IS NULL) OR (`qalamkhordegi_location_x` = ?)) AND ((? = 1 AND `qalamkhordegi_location_y` IS NULL) OR (`qalamkhordegi_location_y` = ?)) AND ((? = 1 AND `qalamkhordegi_size_x` IS NULL) OR (`qalamkhordegi_size_x` = ?)) AND ((? = 1 AND `qalamkhordegi_size_y` IS NULL) OR (`qalamkhordegi_size_y` = ?)) AND ((? = 1 AND `darvagh_fname` IS NULL) OR (`darvagh_fname` = ?)) AND ((? = 1 AND `darvagh_ftype` IS NULL) OR (`darvagh_ftype` = ?)) AND ((? = 1 AND `darvagh_fsize` IS NULL) OR (`darvagh_fsize` = ?)) AND ((? = 1 AND `darvagh_location_x` IS NULL) OR (`darvagh_location_x` = ?)) AND ((? = 1 AND `darvagh_location_y` IS NULL) OR (`darvagh_location_y` = ?)) AND ((? = 1 AND `darvagh_size_x` IS NULL) OR (`darvagh_size_x` = ?)) AND ((? = 1 AND `darvagh_size_y` IS NULL) OR (`darvagh_size_y` = ?)) AND ((? = 1 AND `mablaq_horoof_fname` IS NULL) OR (`mablaq_horoof_fname` = ?)) AND ((? = 1 AND `mablaq_horoof_ftype` IS NULL) OR (`mablaq_horoof_ftype` = ?)) AND ((? = 1 AND `mablaq_horoof_fsize` IS NULL) OR (`mablaq_horoof_fsize` = ?)) AND ((? = 1 AND `mablaq_horoof_location_x` IS NULL) OR (`mablaq_horoof_location_x` = ?)) AND ((? = 1 AND `mablaq_horoof_location_y` IS NULL) OR (`mablaq_horoof_location_y` = ?)) AND ((? = 1 AND `mablaq_horoof_size_x` IS NULL) OR (`mablaq_horoof_size_x` = ?)) AND ((? = 1 AND `mablaq_horoof_size_y` IS NULL) OR (`mablaq_horoof_size_y` = ?)) AND ((? = 1 AND `mablaq_adad_fname` IS NULL) OR (`mablaq_adad_fname` = ?)) AND ((? = 1 AND `mablaq_adad_ftype` IS NULL) OR (`mablaq_adad_ftype` = ?)) AND ((? = 1 AND `mablaq_adad_fsize` IS NULL) OR (`mablaq_adad_fsize` = ?)) AND ((? = 1 AND `mablaq_adad_location_x` IS NULL) OR (`mablaq_adad_location_x` = ?)) AND ((? = 1 AND `mablaq_adad_location_y` IS NULL) OR (`mablaq_adad_location_y` = ?)) AND ((? = 1 AND `mablaq_adad_size_x` IS NULL) OR (`mablaq_adad_size_x` = ?)) AND ((? = 1 AND `mablaq_adad_size_y` IS NULL) OR (`mablaq_adad_size_y` = ?)) AND ((? = 1 AND `mablaq_toman_fname` IS NULL) OR (`mablaq_toman_fname` = ?)) AND ((? = 1 AND `mablaq_toman_ftype` IS NULL) OR (`mablaq_toman_ftype` = ?)) AND ((? = 1 AND `mablaq_toman_fsize` IS NULL) OR (`mablaq_toman_fsize` = ?)) AND ((? = 1 AND `mablaq_toman_location_x` IS NULL) OR (`mablaq_toman_location_x` = ?)) AND ((? = 1 AND `mablaq_toman_location_y` IS NULL) OR (`mablaq_toman_location_y` = ?)) AND ((? = 1 AND `mablaq_toman_size_x` IS NULL) OR (`mablaq_toman_size_x` = ?)) AND ((? = 1 AND `mablaq_toman_size_y` IS NULL) OR (`mablaq_toman_size_y` = ?)) AND ((? = 1 AND `havalehkard_fname` IS NULL) OR (`havalehkard_fname` = ?)) AND ((? = 1 AND `havalehkard_ftype` IS NULL) OR (`havalehkard_ftype` = ?)) AND ((? = 1 AND `havalehkard_fsize` IS NULL) OR (`havalehkard_fsize` = ?)) AND ((? = 1 AND `havalehkard_location_x` IS NULL) OR (`havalehkard_location_x` = ?)) AND ((? = 1 AND `havalehkard_location_y` IS NULL) OR (`havalehkard_location_y` = ?)) AND ((? = 1 AND `havalehkard_size_x` IS NULL) OR (`havalehkard_size_x` = ?)) AND ((? = 1 AND `havalehkard_size_y` IS NULL) OR (`havalehkard_size_y` = ?)) AND ((? = 1 AND `pic_size_x` IS NULL) OR (`pic_size_x` = ?)) AND ((? = 1 AND `pic_size_y` IS NULL) OR (`pic_size_y` = ?)) AND ((? = 1 AND `pic_location_x` IS NULL) OR (`pic_location_x` = ?)) AND ((? = 1 AND `pic_location_y` IS NULL) OR (`pic_location_y` = ?)) AND ((? = 1 AND `desc_fname` IS NULL) OR (`desc_fname` = ?)) AND ((? = 1 AND `desc_ftype` IS NULL) OR (`desc_ftype` = ?)) AND ((? = 1 AND `desc_fsize` IS NULL) OR (`desc_fsize` = ?)) AND ((? = 1 AND `desc_location_x` IS NULL) OR (`desc_location_x` = ?)) AND ((? = 1 AND `desc_location_y` IS NULL) OR (`desc_location_y` = ?)) AND ((? = 1 AND `desc_size_x` IS NULL) OR (`desc_size_x` = ?)) AND ((? = 1 AND `desc_size_y` IS NULL) OR (`desc_size_y` = ?)))"
            ' Text means the string is sent as SQL with ? markers, not treated as the name of a
            ' stored procedure.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Position 0 takes cheque_name from the row's Original version, the value as loaded
            ' before any edit. Unlike the other columns it has no null flag. A NULL original name
            ' would produce cheque_name = NULL, which never holds, so such a row cannot be
            ' matched.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_cheque_name", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "cheque_name", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' Positions 1 and 2 form the first flag-value pair. The True argument sets
            ' SourceColumnNullMapping, so during Update the adapter itself sets this Int parameter
            ' to 1 when the original path is DBNull and to 0 otherwise. Example: original path
            ' DBNull gives 1 and DBNull, so (1 = 1 AND path IS NULL) matches only a NULL path.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_path", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "path", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' The second parameter of the pair carries the value itself, with null mapping False.
            ' NVarChar with size 255 bounds how much of the string is sent for the comparison.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_path", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "path", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' The perferaj group fills positions 3 to 16. Counting cheque_name as column 0, column
            ' c puts its flag at 2c − 1 and its value at 2c. perferaj_fname is column 2, so it
            ' takes 3 and 4; ftype takes 5 and 6; fsize, location_x, location_y, size_x and size_y
            ' take 7/8, 9/10, 11/12, 13/14 and 15/16.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Numeric values are OdbcType.Int with size 0; the size argument is not used for this
            ' fixed-width type. Trace: an original fsize of 12 sets flag 7 to 0 and value 8 to 12,
            ' so the clause reduces to (0 = 1 AND …) OR (perferaj_fsize = 12), which is just an
            ' equality test.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' The date_adad group starts here, columns 9 to 15, positions 17 to 30: fname 17/18,
            ' ftype 19/20, fsize 21/22, location_x 23/24, location_y 25/26, size_x 27/28, size_y
            ' 29/30. The Delete function writes to these same positions by index.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' date_horoof occupies columns 16 to 22, which the 2c − 1 / 2c rule places at
            ' positions 31 to 44. fname is 31/32 and size_y closes the group at 43/44. Both string
            ' columns are NVarChar 255; the other five are Int.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' qalamkhordegi covers columns 23 to 29, positions 45 to 58. Example:
            ' qalamkhordegi_location_x is column 26, so its flag sits at 51 and its original value
            ' at 52, which are the indices the Delete function sets for it.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' darvagh takes columns 30 to 36, positions 59 to 72. If an original darvagh_ftype is
            ' DBNull, position 61 gets 1 and 62 gets DBNull, so only rows whose darvagh_ftype IS
            ' NULL survive that part of the WHERE clause.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' mablaq_horoof spans columns 37 to 43, positions 73 to 86: fname 73/74, ftype 75/76,
            ' fsize 77/78, location_x 79/80, location_y 81/82, size_x 83/84, size_y 85/86.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' mablaq_adad follows at columns 44 to 50, positions 87 to 100. Its last pair, size_y,
            ' uses 99 and 100, the first positions past two digits; index arithmetic in the Delete
            ' function has to agree with these numbers.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' mablaq_toman holds columns 51 to 57 and positions 101 to 114. Example:
            ' mablaq_toman_fsize is column 53, so its flag is at 105 and its value at 106.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' havalehkard uses columns 58 to 64, positions 115 to 128: fname 115/116, ftype
            ' 117/118, then the five Int columns from 119/120 up to size_y at 127/128.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' The pic group has only four columns, 65 to 68, all Int, at positions 129 to 136:
            ' size_x 129/130, size_y 131/132, location_x 133/134, location_y 135/136. This order
            ' follows the mapping above, not the location-then-size order of the other groups.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' desc closes the list with columns 69 to 75 at positions 137 to 150. desc_fname is
            ' column 69: 2 × 69 − 1 = 137 for its flag and 138 for its value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' The last parameter sits at position 150 = 2 × 75, making 151 in all, one per marker
            ' in the DELETE text above.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' The adapter runs this command for each row in the Added state during Update.
            Me._adapter.InsertCommand = New Global.System.Data.Odbc.OdbcCommand()
            ' Bound to the same connection as the delete command; the Connection setter moves both
            ' together.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' All 76 columns are written, cheque_name included, so the row being inserted must
            ' carry its own name. The statement returns no rows and has no output parameters, so
            ' nothing from the database flows back into the row after the insert.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `cheque_setting_print` (`cheque_name`, `path`, `perferaj_fname`, `perferaj_ftype`, `perferaj_fsize`, `perferaj_location_x`, `perferaj_location_y`, `perferaj_size_x`, `perferaj_size_y`, `date_adad_fname`, `date_adad_ftype`, `date_adad_fsize`, `date_adad_location_x`, `date_adad_location_y`, `date_adad_size_x`, `date_adad_size_y`, `date_horoof_fname`, `date_horoof_ftype`, `date_horoof_fsize`, `date_horoof_location_x`, `date_horoof_location_y`, `date_horoof_size_x`, `date_horoof_size_y`, `qalamkhordegi_fname`, `qalamkhordegi_ftype`, `qalamkhordegi_fsize`, `qalamkhordegi_location_x`, `qalamkhordegi_location_y`, `qalamkhordegi_size_x`, `qalamkhordegi_size_y`, `darvagh_fname`, `darvagh_ftype`, `darvagh_fsize`, `darvagh_location_x`, `darvagh_location_y`, `darvagh_size_x`, `darvagh_size_y`, `mablaq_horoof_fname`, `mablaq_horoof_ftype`, `mablaq_horoof_fsize`, `mablaq_horoof_location_x`, `mablaq_horoof_location_y`, `mablaq_horoof_size_x`, `mablaq_horoof_size_y`, `mablaq_adad_fname`, `mablaq_adad_ftype`, `mablaq_adad_fsize`, `mablaq_adad_location_x`, `mablaq_adad_location_y`, `mablaq_adad_size_x`, `mablaq_adad_size_y`, `mablaq_toman_fname`, `mablaq_toman_ftype`, `mablaq_toman_fsize`, `mablaq_toman_location_x`, `mablaq_toman_location_y`, `mablaq_toman_size_x`, `mablaq_toman_size_y`, `havalehkard_fname`, `havalehkard_ftype`, `havalehkard_fsize`, `havalehkard_location_x`, `havalehkard_location_y`, `havalehkard_size_x`, `havalehkard_size_y`, `pic_size_x`, `pic_size_y`, `pic_location_x`, `pic_location_y`, `desc_fname`, `desc_ftype`, `desc_fsize`, `desc_location_x`, `desc_location_y`, `desc_size_x`, `desc_size_y`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            ' Sent as SQL text; the ? markers are bound in order to the 76 parameters added below.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read each row's Current version, the value as edited, and all have
            ' null mapping False. A DBNull in the row is sent as SQL NULL. Here position equals
            ' column number: cheque_name at 0.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("cheque_name", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "cheque_name", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' path is position 1. No flag parameters exist for inserts, because nothing is
            ' compared; each column is simply written.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("path", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "path", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' perferaj columns take positions 2 to 8: fname 2, ftype 3 as NVarChar 255, then fsize
            ' 4, location_x 5, location_y 6, size_x 7, size_y 8 as Int.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' date_adad fills positions 9 to 15 in the order fname, ftype, fsize, location_x,
            ' location_y, size_x, size_y, the same order as its column names in the INSERT list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' date_horoof is positions 16 to 22; its two text columns are at 16 and 17 and its
            ' five numbers at 18 to 22.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' qalamkhordegi is positions 23 to 29. Swapping any two of these Add lines would store
            ' one column's value in the other, since only position links a parameter to a column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' darvagh is positions 30 to 36; darvagh_fsize at 32 is the first Int of the group.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' mablaq_horoof is positions 37 to 43, text at 37 and 38, numbers from 39.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' mablaq_adad is positions 44 to 50; mablaq_adad_size_y is the fiftieth marker
            ' counting from 0.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' mablaq_toman is positions 51 to 57, following the same seven-column order as the
            ' groups before it.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' havalehkard is positions 58 to 64, the last full seven-column group before pic.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' pic is positions 65 to 68, in the order size_x, size_y, location_x, location_y that
            ' the INSERT column list uses.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' desc is positions 69 to 75, fname and ftype as text, then the five Int columns.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 75, the 76th parameter, matching the 76 columns named in the INSERT list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The adapter runs this command for each row in the Modified state during Update.
            Me._adapter.UpdateCommand = New Global.System.Data.Odbc.OdbcCommand()
            ' Shares the connection of the other two commands, so an Update that mixes inserts,
            ' changes and deletes runs them all on one connection.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes all 76 columns from the row's current values, and WHERE is the same
            ' concurrency test as in the DELETE text, built from original values. Because
            ' cheque_name is both set and used to locate the row, renaming works: the old name
            ' finds the row and the new one replaces it. Markers are 76 in SET and 151 in WHERE,
            ' 227 in all.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `cheque_setting_print` SET `cheque_name` = ?, `path` = ?, `perferaj_fname` = ?, `perferaj_ftype` = ?, `perferaj_fsize` = ?, `perferaj_location_x` = ?, `perferaj_location_y` = ?, `perferaj_size_x` = ?, `perferaj_size_y` = ?, `date_adad_fname` = ?, `date_adad_ftype` = ?, `date_adad_fsize` = ?, `date_adad_location_x` = ?, `date_adad_location_y` = ?, `date_adad_size_x` = ?, `date_adad_size_y` = ?, `date_horoof_fname` = ?, `date_horoof_ftype` = ?, `date_horoof_fsize` = ?, `date_horoof_location_x` = ?, `date_horoof_location_y` = ?, `date_horoof_size_x` = ?, `date_horoof_size_y` = ?, `qalamkhordegi_fname` = ?, `qalamkhordegi_ftype` = ?, `qalamkhordegi_fsize` = ?, `qalamkhordegi_location_x` = ?, `qalamkhordegi_location_y` = ?, `qalamkhordegi_size_x` = ?, `qalamkhordegi_size_y` = ?, `darvagh_fname` = ?, `darvagh_ftype` = ?, `darvagh_fsize` = ?, `darvagh_location_x` = ?, `darvagh_location_y` = ?, `darvagh_size_x` = ?, `darvagh_size_y` = ?, `mablaq_horoof_fname` = ?, `mablaq_horoof_ftype` = ?, `mablaq_horoof_fsize` = ?, `mablaq_horoof_location_x` = ?, `mablaq_horoof_location_y` = ?, `mablaq_horoof_size_x` = ?, `mablaq_horoof_size_y` = ?, `mablaq_adad_fname` = ?, `mablaq_adad_ftype` = ?, `mablaq_adad_fsize` = ?, `mablaq_adad_location_x` = ?, `mablaq_adad_location_y` = ?, `mablaq_adad_size_x` = ?, `mablaq_adad_size_y` = ?, `mablaq_toman_fname` = ?, `mablaq_toman_ftype` = ?, `mablaq_toman_fsize` = ?, `mablaq_toman_location_x` = ?, `mablaq_toman_location_y` = ?, `mablaq_toman_size_x` = ?, `mablaq_toman_size_y` = ?, `havalehkard_fname` = ?, `havalehkard_ftype` = ?, `havalehkard_fsize` = ?, `havalehkard_location_x` = ?, `havalehkard_location_y` = ?, `havalehkard_size_x` = ?, `havalehkard_size_y` = ?, `pic_size_x` = ?, `pic_size_y` = ?, `pic_location_x` = ?, `pic_location_y` = ?, `desc_fname` = ?, `desc_ftype` = ?, `desc_fsize` = ?, `desc_location_x` = ?, `desc_location_y` = ?, `desc_size_x` = ?, `desc_size_y` = ? WHERE ((`cheque_name` = ?) AND ((? = 1 AND `path` IS NULL) OR (`path` = ?)) AND ((? = 1 AND `perferaj_fname` IS NULL) OR (`perferaj_fname` = ?)) AND ((? = 1 AND `perferaj_ftype` IS NULL) OR (`perferaj_ftype` = ?)) AND ((? = 1 AND `perferaj_fsize` IS NULL) OR (`perferaj_fsize` = ?)) AND ((? = 1 AND `perferaj_location_x` IS NULL) OR (`perferaj_location_x` = ?)) AND ((? = 1 AND `perferaj_location_y` IS NULL) OR (`perferaj_location_y` = ?)) AND ((? = 1 AND `perferaj_size_x` IS NULL) OR (`perferaj_size_x` = ?)) AND ((? = 1 AND `perferaj_size_y` IS NULL) OR (`perferaj_size_y` = ?)) AND ((? = 1 AND `date_adad_fname` IS NULL) OR (`date_adad_fname` = ?)) AND ((? = 1 AND `date_adad_ftype` IS NULL) OR (`date_adad_ftype` = ?)) AND ((? = 1 AND `date_adad_fsize` IS NULL) OR (`date_adad_fsize` = ?)) AND ((? = 1 AND `date_adad_location_x` IS NULL) OR (`date_adad_location_x` = ?)) AND ((? = 1 AND `date_adad_location_y` IS NULL) OR (`date_adad_location_y` = ?)) AND ((? = 1 AND `date_adad_size_x` IS NULL) OR (`date_adad_size_x` = ?)) AND ((? = 1 AND `date_adad_size_y` IS NULL) OR (`date_adad_size_y` = ?)) AND ((? = 1 AND `date_horoof_fname` IS NULL) OR (`date_horoof_fname` = ?)) AND ((? = 1 AND `date_horoof_ftype` IS NULL) OR (`date_horoof_ftype` = ?)) AND ((? = 1 AND `date_horoof_fsize` IS NULL) OR (`date_horoof_fsize` = ?)) AND ((? = 1 AND `date_horoof_location_x` IS NULL) OR (`date_horoof_location_x` = ?)) AND ((? = 1 AND `date_horoof_location_y` IS NULL) OR (`date_horoof_location_y` = ?)) AND ((? = 1 AND `date_horoof_size_x` IS NULL) OR (`date_horoof_size_x` = ?)) AND ((? = 1 AND `date_horoof_size_y` IS NULL) OR (`date_horoof_size_y` = ?)) AND ((? = 1 AND `qalamkhordegi_fname` IS NULL) OR (`qalamkhordegi_fname` = ?)) AND ((? = 1 AND `qalamkhordegi_ftype` IS NULL) OR (`qalamkhordegi_ftype` = ?)) AND ((? = 1 AND `qalamkhordegi_fsize` IS NULL) OR (`qalamkhordegi_fsize` = ?)) AND ((? = 1 AND `qalamkhordegi_location_x` IS NULL) OR (`qalamkhordegi_location_x` = ?)) AND ((? = 1 AND `qalamkhordegi_location_y` IS NULL) OR (`qalamkhordegi_location_y` = ?)) AND ((? = 1 AND `qalamkhordegi_size_x` IS NULL) OR (`qalamkhordegi_size_x` = ?)) AND ((? = 1 AND `qalamkhordegi_size_y` IS NULL) OR (`qalamkhordegi_size_y` = ?)) AND ((? = 1 AND `darvagh_fname` IS NULL) OR (`darvagh_fname` = ?)) AND ((? = 1 AND `darvagh_ftype` IS NULL) OR (`darvagh_ftype` = ?)) AND ((? = 1 AND `darvagh_fsize` IS NULL) OR (`darvagh_fsize` = ?)) AND ((? = 1 AND `darvagh_location_x` IS NULL) OR (`darvagh_location_x` = ?)) AND ((? = 1 AND `darvagh_location_y` IS NULL) OR (`darvagh_location_y` = ?)) AND ((? = 1 AND `darvagh_size_x` IS NULL) OR (`darvagh_size_x` = ?)) AND ((? = 1 AND `darvagh_size_y` IS NULL) OR (`darvagh_size_y` = ?)) AND ((? = 1 AND `mablaq_horoof_fname` IS NULL) OR (`mablaq_horoof_fname` = ?)) AND ((? = 1 AND `mablaq_horoof_ftype` IS NULL) OR (`mablaq_horoof_ftype` = ?)) AND ((? = 1 AND `mablaq_horoof_fsize` IS NULL) OR (`mablaq_horoof_fsize` = ?)) AND ((? = 1 AND `mablaq_horoof_location_x` IS NULL) OR (`mablaq_horoof_location_x` = ?)) AND ((? = 1 AND `mablaq_horoof_location_y` IS NULL) OR (`mablaq_horoof_location_y` = ?)) AND ((? = 1 AND `mablaq_horoof_size_x` IS NULL) OR (`mablaq_horoof_size_x` = ?)) AND ((? = 1 AND `mablaq_horoof_size_y` IS NULL) OR (`mablaq_horoof_size_y` = ?)) AND ((? = 1 AND `mablaq_adad_fname` IS NULL) OR (`mablaq_adad_fname` = ?)) AND ((? = 1 AND `mablaq_adad_ftype` IS NULL) OR (`mablaq_adad_ftype` = ?)) AND ((? = 1 AND `mablaq_adad_fsize` IS NULL) OR (`mablaq_adad_fsize` = ?)) AND ((? = 1 AND `mablaq_adad_location_x` IS NULL) OR (`mablaq_adad_location_x` = ?)) AND ((? = 1 AND `mablaq_adad_location_y` IS NULL) OR (`mablaq_adad_location_y` = ?)) AND ((? = 1 AND `mablaq_adad_size_x` IS NULL) OR (`mablaq_adad_size_x` = ?)) AND ((? = 1 AND `mablaq_adad_size_y` IS NULL) OR (`mablaq_adad_size_y` = ?)) AND ((? = 1 AND `mablaq_toman_fname` IS NULL) OR (`mablaq_toman_fname` = ?)) AND ((? = 1 AND `mablaq_toman_ftype` IS NULL) OR (`mablaq_toman_ftype` = ?)) AND ((? = 1 AND `mablaq_toman_fsize` IS NULL) OR (`mablaq_toman_fsize` = ?)) AND ((? = 1 AND `mablaq_toman_location_x` IS NULL) OR (`mablaq_toman_location_x` = ?)) AND ((? = 1 AND `mablaq_toman_location_y` IS NULL) OR (`mablaq_toman_location_y` = ?)) AND ((? = 1 AND `mablaq_toman_size_x` IS NULL) OR (`mablaq_toman_size_x` = ?)) AND ((? = 1 AND `mablaq_toman_size_y` IS NULL) OR (`mablaq_toman_size_y` = ?)) AND ((? = 1 AND `havalehkard_fname` IS NULL) OR (`havalehkard_fname` = ?)) AND ((? = 1 AND `havalehkard_ftype` IS NULL) OR (`havalehkard_ftype` = ?)) AND ((? = 1 AND `havalehkard_fsize` IS NULL) OR (`havalehkard_fsize` = ?)) AND ((? = 1 AND `havalehkard_location_x` IS NULL) OR (`havalehkard_location_x` = ?)) AND ((? = 1 AND `havalehkard_location_y` IS NULL) OR (`havalehkard_location_y` = ?)) AND ((? = 1 AND `havalehkard_size_x` IS NULL) OR (`havalehkard_size_x` = ?)) AND ((? = 1 AND `havalehkard_size_y` IS NULL) OR (`havalehkard_size_y` = ?)) AND ((? = 1 AND `pic_size_x` IS NULL) OR (`pic_size_x` = ?)) AND ((? = 1 AND `pic_size_y` IS NULL) OR (`pic_size_y` = ?)) AND ((? = 1 AND `pic_location_x` IS NULL) OR (`pic_location_x` = ?)) AND ((? = 1 AND `pic_location_y` IS NULL) OR (`pic_location_y` = ?)) AND ((? = 1 AND `desc_fname` IS NULL) OR (`desc_fname` = ?)) AND ((? = 1 AND `desc_ftype` IS NULL) OR (`desc_ftype` = ?)) AND ((? = 1 AND `desc_fsize` IS NULL) OR (`desc_fsize` = ?)) AND ((? = 1 AND `desc_location_x` IS NULL) OR (`desc_location_x` = ?)) AND ((? = 1 AND `desc_location_y` IS NULL) OR (`desc_location_y` = ?)) AND ((? = 1 AND `desc_size_x` IS NULL) OR (`desc_size_x` = ?)) AND ((? = 1 AND `desc_size_y` IS NULL) OR (`desc_size_y` = ?)))"
            ' Sent as SQL text, with the 227 markers bound by position to the parameters added
            ' below.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Positions 0 to 75 feed the SET list from the Current version, in the same order as
            ' the insert parameters: cheque_name 0, path 1.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("cheque_name", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "cheque_name", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("path", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "path", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' perferaj new values go to positions 2 to 8; their original values for the WHERE part
            ' come much later, from position 79.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("perferaj_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' date_adad new values occupy positions 9 to 15.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' date_horoof new values occupy positions 16 to 22.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("date_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' qalamkhordegi new values occupy positions 23 to 29.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("qalamkhordegi_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' darvagh new values occupy positions 30 to 36.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("darvagh_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' mablaq_horoof new values occupy positions 37 to 43.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' mablaq_adad new values occupy positions 44 to 50.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' mablaq_toman new values occupy positions 51 to 57.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("mablaq_toman_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' havalehkard new values occupy positions 58 to 64.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("havalehkard_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' pic new values occupy positions 65 to 68, size_x and size_y before location_x and
            ' location_y.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("pic_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' desc new values occupy positions 69 to 75, closing the SET part of the statement.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_ftype", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fsize", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_x", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("desc_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_y", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The WHERE part starts at position 76 with the Original cheque_name, so every WHERE
            ' position is the Delete position plus 76. Example: a row renamed from A to B sends B
            ' at 0 and A at 76, so the database finds the row under its old name.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_cheque_name", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "cheque_name", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' path's flag and value sit at 77 and 78; SourceColumnNullMapping on the flag lets the
            ' adapter set 1 or 0 from the original path.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_path", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "path", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_path", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "path", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' The perferaj WHERE pairs run from 79 to 92: fname 79/80, ftype 81/82, fsize 83/84,
            ' location_x 85/86, location_y 87/88, size_x 89/90, size_y 91/92.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_perferaj_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_perferaj_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "perferaj_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' date_adad pairs use 93 to 106, which is 17 to 30 from the delete command shifted by
            ' 76.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_adad_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' date_horoof pairs use 107 to 120. If the stored date_horoof_fsize was changed by
            ' someone else after loading, its comparison at 111/112 fails, the UPDATE affects no
            ' row and the adapter reports a concurrency error.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_date_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_date_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date_horoof_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' qalamkhordegi pairs use 121 to 134.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_qalamkhordegi_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_qalamkhordegi_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qalamkhordegi_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' darvagh pairs use 135 to 148.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_darvagh_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_darvagh_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "darvagh_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' mablaq_horoof pairs use 149 to 162.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_horoof_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_horoof_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' mablaq_adad pairs use 163 to 176.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_adad_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_adad_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' mablaq_toman pairs use 177 to 190.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_mablaq_toman_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_mablaq_toman_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mablaq_toman_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' havalehkard pairs use 191 to 204.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_havalehkard_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_havalehkard_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "havalehkard_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' The pic pairs use 205 to 212, four columns in size-then-location order.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_pic_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_pic_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "pic_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            ' desc pairs use 213 to 226.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_fname", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_fname", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fname", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_ftype", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_ftype", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_ftype", Global.System.Data.Odbc.OdbcType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_ftype", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fsize", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_fsize", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_fsize", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_location_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_location_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_location_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_x", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_size_x", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_x", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_desc_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_y", Global.System.Data.DataRowVersion.Original, true, Nothing))
            ' Position 226 = 150 + 76, the last of the 227 parameters, matching the final marker
            ' in the UPDATE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_desc_size_y", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "desc_size_y", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection string info_PRConnectionString from application settings is handed to
            ' public_objects.db_connection, and whatever that returns becomes the connection for
            ' every command here. It runs whenever the Connection getter finds the field empty.
            Me._connection = public_objects.db_connection(Global.zaltatra.My.MySettings.Default.info_PRConnectionString)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fillby_name(ByVal dataTable As cyvoro2.cheque_setting_printDataTable, ByVal cheque_name As String) As Integer
            ' InitAdapter gives the adapter no select command, so entry 0 of CommandCollection is
            ' assigned on each call. That entry also receives the connection and transaction
            ' pushed by the two setters.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Its first parameter gets the name. A parameter whose Value is Nothing counts as not
            ' supplied in ADO.NET, so Nothing is turned into DBNull.Value, which is sent as SQL
            ' NULL; which rows that selects depends on the query in entry 0.
            If (cheque_name Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(cheque_name,String)
            End If
            ' With ClearBeforeFill True, every existing row is removed first, so the table holds
            ' only this call's result.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection if it is closed and closes it again afterwards, leaving an
            ' already open one open. It returns the number of rows added or refreshed, 0 when
            ' nothing matches; with ClearBeforeFill False, rows sharing a primary key with loaded
            ' ones are refreshed rather than duplicated if the table defines such a key.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As cyvoro2.cheque_setting_printDataTable) As Integer
            ' Update sends each changed row of the table through the matching command: Added rows
            ' to InsertCommand, Modified to UpdateCommand, Deleted to DeleteCommand; Unchanged
            ' rows are skipped. When an UPDATE or DELETE affects no row because the WHERE test
            ' failed, DBConcurrencyException is thrown by default. The return value is the number
            ' of rows written.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As cyvoro2) As Integer
            ' Writes the changes of the DataSet table named cheque_setting_print, the same name
            ' the table mapping targets, using the rules of the DataTable overload.
            Return Me.Adapter.Update(dataSet, "cheque_setting_print")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' A single row is wrapped in a one-element array, so it follows the same per-row-state
            ' rules as the array overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the given rows are sent, each through the command matching its RowState.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_cheque_name As String, ByVal Original_path As String, ByVal Original_perferaj_fname As String, ByVal Original_perferaj_ftype As String, ByVal Original_perferaj_fsize As Global.System.Nullable(Of Integer), ByVal Original_perferaj_location_x As Global.System.Nullable(Of Integer), ByVal Original_perferaj_location_y As Global.System.Nullable(Of Integer), ByVal Original_perferaj_size_x As Global.System.Nullable(Of Integer), ByVal Original_perferaj_size_y As Global.System.Nullable(Of Integer), ByVal Original_date_adad_fname As String, ByVal Original_date_adad_ftype As String, ByVal Original_date_adad_fsize As Global.System.Nullable(Of Integer), ByVal Original_date_adad_location_x As Global.System.Nullable(Of Integer), ByVal Original_date_adad_location_y As Global.System.Nullable(Of Integer), ByVal Original_date_adad_size_x As Global.System.Nullable(Of Integer), ByVal Original_date_adad_size_y As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_fname As String, ByVal Original_date_horoof_ftype As String, ByVal Original_date_horoof_fsize As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_location_x As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_location_y As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_size_x As Global.System.Nullable(Of Integer), ByVal Original_date_horoof_size_y As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_fname As String, ByVal Original_qalamkhordegi_ftype As String, ByVal Original_qalamkhordegi_fsize As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_location_x As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_location_y As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_size_x As Global.System.Nullable(Of Integer), ByVal Original_qalamkhordegi_size_y As Global.System.Nullable(Of Integer), ByVal Original_darvagh_fname As String, ByVal Original_darvagh_ftype As String, ByVal Original_darvagh_fsize As Global.System.Nullable(Of Integer), ByVal Original_darvagh_location_x As Global.System.Nullable(Of Integer), ByVal Original_darvagh_location_y As Global.System.Nullable(Of Integer), ByVal Original_darvagh_size_x As Global.System.Nullable(Of Integer), ByVal Original_darvagh_size_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_fname As String, ByVal Original_mablaq_horoof_ftype As String, ByVal Original_mablaq_horoof_fsize As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_location_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_location_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_size_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_horoof_size_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_fname As String, ByVal Original_mablaq_adad_ftype As String, ByVal Original_mablaq_adad_fsize As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_location_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_location_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_size_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_adad_size_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_fname As String, ByVal Original_mablaq_toman_ftype As String, ByVal Original_mablaq_toman_fsize As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_location_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_location_y As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_size_x As Global.System.Nullable(Of Integer), ByVal Original_mablaq_toman_size_y As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_fname As String, ByVal Original_havalehkard_ftype As String, ByVal Original_havalehkard_fsize As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_location_x As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_location_y As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_size_x As Global.System.Nullable(Of Integer), ByVal Original_havalehkard_size_y As Global.System.Nullable(Of Integer), ByVal Original_pic_size_x As Global.System.Nullable(Of Integer), ByVal Original_pic_size_y As Global.System.Nullable(Of Integer), ByVal Original_pic_location_x As Global.System.Nullable(Of Integer), ByVal Original_pic_location_y As Global.System.Nullable(Of Integer), ByVal Original_desc_fname As String, ByVal Original_desc_ftype As String, ByVal Original_desc_fsize As Global.System.Nullable(Of Integer), ByVal Original_desc_location_x As Global.System.Nullable(Of Integer), ByVal Original_desc_location_y As Global.System.Nullable(Of Integer), ByVal Original_desc_size_x As Global.System.Nullable(Of Integer), ByVal Original_desc_size_y As Global.System.Nullable(Of Integer)) As Integer
            ' cheque_name has no null flag in the WHERE clause, so a Nothing name is refused here
            ' before anything reaches the database.
            If (Original_cheque_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cheque_name")
            Else
                ' Position 0 of the delete command receives the name; the same indices as in
                ' InitAdapter apply throughout this function.
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_cheque_name,String)
            End If
            ' Each string column gives a pair: Nothing sets the flag to 1 and the value to DBNull,
            ' matching only a NULL column; any other string sets the flag to 0 and compares by
            ' equality. CType(1, Object) boxes the Integer for the Int flag parameter.
            If (Original_path Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_path,String)
            End If
            ' perferaj_fname fills positions 3 and 4.
            If (Original_perferaj_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_perferaj_fname,String)
            End If
            ' perferaj_ftype fills positions 5 and 6.
            If (Original_perferaj_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_perferaj_ftype,String)
            End If
            ' Number columns arrive as Nullable(Of Integer) and are tested with HasValue, so the
            ' branches are reversed compared with the string tests: a value gives flag 0 plus the
            ' number. Example: Original_perferaj_fsize = 12 sets position 7 to 0 and 8 to 12.
            If (Original_perferaj_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_perferaj_fsize.Value,Integer)
            Else
                ' No value: flag 1 and DBNull, matching only rows whose perferaj_fsize IS NULL.
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' perferaj_location_x uses 9/10, location_y 11/12, size_x 13/14 and size_y 15/16 in
            ' the blocks that follow.
            If (Original_perferaj_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_perferaj_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_perferaj_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_perferaj_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_perferaj_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_perferaj_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_perferaj_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_perferaj_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' date_adad starts at positions 17/18 for fname and 19/20 for ftype.
            If (Original_date_adad_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_date_adad_fname,String)
            End If
            If (Original_date_adad_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_date_adad_ftype,String)
            End If
            ' The date_adad numbers follow at 21 to 30, fsize first and size_y last.
            If (Original_date_adad_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_date_adad_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_date_adad_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_date_adad_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_date_adad_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_date_adad_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_date_adad_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            ' date_horoof begins at 31/32 and ends with size_y at 43/44.
            If (Original_date_horoof_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_date_horoof_fname,String)
            End If
            If (Original_date_horoof_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_date_horoof_ftype,String)
            End If
            If (Original_date_horoof_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_date_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_date_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_date_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_date_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_date_horoof_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_date_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            ' qalamkhordegi fills 45 to 58; its fname pair is 45/46.
            If (Original_qalamkhordegi_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_qalamkhordegi_fname,String)
            End If
            If (Original_qalamkhordegi_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_qalamkhordegi_ftype,String)
            End If
            If (Original_qalamkhordegi_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_qalamkhordegi_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_qalamkhordegi_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_qalamkhordegi_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_qalamkhordegi_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_qalamkhordegi_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_qalamkhordegi_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            ' darvagh fills 59 to 72, fname at 59/60.
            If (Original_darvagh_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_darvagh_fname,String)
            End If
            If (Original_darvagh_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_darvagh_ftype,String)
            End If
            If (Original_darvagh_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_darvagh_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_darvagh_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_darvagh_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_darvagh_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_darvagh_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_darvagh_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            ' mablaq_horoof fills 73 to 86.
            If (Original_mablaq_horoof_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_mablaq_horoof_fname,String)
            End If
            If (Original_mablaq_horoof_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_mablaq_horoof_ftype,String)
            End If
            If (Original_mablaq_horoof_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_mablaq_horoof_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_mablaq_horoof_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_mablaq_horoof_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_mablaq_horoof_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_horoof_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_mablaq_horoof_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            ' mablaq_adad fills 87 to 100; size_y ends the group at 99/100.
            If (Original_mablaq_adad_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_mablaq_adad_fname,String)
            End If
            If (Original_mablaq_adad_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_mablaq_adad_ftype,String)
            End If
            If (Original_mablaq_adad_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_mablaq_adad_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_mablaq_adad_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_mablaq_adad_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_mablaq_adad_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_adad_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_mablaq_adad_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            ' mablaq_toman fills 101 to 114.
            If (Original_mablaq_toman_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_mablaq_toman_fname,String)
            End If
            If (Original_mablaq_toman_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_mablaq_toman_ftype,String)
            End If
            If (Original_mablaq_toman_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_mablaq_toman_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_mablaq_toman_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_mablaq_toman_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_mablaq_toman_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_mablaq_toman_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_mablaq_toman_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            ' havalehkard fills 115 to 128.
            If (Original_havalehkard_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_havalehkard_fname,String)
            End If
            If (Original_havalehkard_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_havalehkard_ftype,String)
            End If
            If (Original_havalehkard_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_havalehkard_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_havalehkard_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_havalehkard_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_havalehkard_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_havalehkard_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_havalehkard_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            ' The pic block runs size_x 129/130, size_y 131/132, location_x 133/134, location_y
            ' 135/136, in the parameter order defined in InitAdapter.
            If (Original_pic_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_pic_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_pic_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_pic_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_pic_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_pic_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_pic_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_pic_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            ' desc fills 137 to 150, ending the list of values.
            If (Original_desc_fname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_desc_fname,String)
            End If
            If (Original_desc_ftype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_desc_ftype,String)
            End If
            If (Original_desc_fsize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_desc_fsize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_location_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_desc_location_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_location_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_desc_location_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_desc_size_x.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_desc_size_x.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            ' desc_size_y is the last pair, positions 149 and 150, the final marker of the DELETE
            ' text.
            If (Original_desc_size_y.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_desc_size_y.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            ' The state is recorded so the Finally block can restore it: a connection opened here
            ' is closed again, one the caller opened stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so the Open bit is tested. Closed is 0: 0 And 1 = 0,
            ' not Open, so the connection is opened. Open while executing is 1 Or 4 = 5: 5 And 1 =
            ' 1, so it is left as is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' Try with Finally ensures the connection is put back even if ExecuteNonQuery throws.
            Try 
                ' The statement runs directly, not through Update, so no concurrency exception is
                ' raised. The count is 0 when no row still matches every original value, which the
                ' caller must check.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only Closed leads to closing; a connection that was already open when Delete was
                ' called, for example during a transaction, stays open for the caller.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
