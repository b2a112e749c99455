' Gives typed access to rows of two tables in the cyvoro2 dataset. bank_infoRow adds method pairs
' that test for or store DBNull in four columns, and cheque_setting_orginalRow wraps each column
' of its table in a read/write property. Both row types reach their columns through a cached
' reference to their own typed table, so every lookup uses a DataColumn object instead of a column
' name. Reads convert the stored Object with CType, and in every property except cheque_name an
' InvalidCastException is rethrown as StrongTypingException naming the column and table. Writes
' hand the value straight to the DataRow indexer, which does the type checks and change tracking.
Imports System.CodeDom.Compiler

Partial Public Class cyvoro2
    Inherits DataSet


    Partial Public Class bank_infoRow
        Inherits DataRow

        ''' <summary>
        ''' Each Is...Null and Set...Null pair in this class follows one pattern: the test calls
        ''' DataRow.IsNull with the column object from the row's tablebank_info reference, and the
        ''' setter writes System.Convert.DBNull through the row indexer.
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these members under Just My
        ''' Code, and GeneratedCodeAttribute, imported from System.CodeDom.Compiler, marks them as
        ''' tool-produced.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isbank_nameNull() As Boolean
            ' DataRow.IsNull is True only when the column holds DBNull. For example, right after
            ' Setbank_nameNull() this returns True, and once a value is assigned to the column
            ' again it returns False.
            Return Me.IsNull(Me.tablebank_info.bank_nameColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setbank_nameNull()
            ' System.Convert.DBNull is the same object as DBNull.Value. Because the write goes
            ' through the DataRow indexer, it raises the table's column-change events, and outside
            ' BeginEdit it moves an Unchanged row to Modified, just as assigning a real value
            ' would.
            Me(Me.tablebank_info.bank_nameColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsshobeNull() As Boolean
            ' Same test as Isbank_nameNull, applied to the shobe column of the same table
            ' reference.
            Return Me.IsNull(Me.tablebank_info.shobeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetshobeNull()
            ' Clears shobe the same way Setbank_nameNull clears bank_name. A later IsshobeNull
            ' call then returns True until a new value is written.
            Me(Me.tablebank_info.shobeColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isaccount_numberNull() As Boolean
            ' Lets callers find out whether account_number is empty before doing any conversion
            ' that would fail on DBNull.
            Return Me.IsNull(Me.tablebank_info.account_numberColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setaccount_numberNull()
            ' The write is recorded like any other change, so a RejectChanges on the row brings
            ' back the value that was there before it was cleared.
            Me(Me.tablebank_info.account_numberColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isfirst_mojoodiNull() As Boolean
            ' Only the shown column is inspected. The other three columns of the row are
            ' unaffected by this test and by Setfirst_mojoodiNull.
            Return Me.IsNull(Me.tablebank_info.first_mojoodiColumn)
        End Function

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setfirst_mojoodiNull()
            ' Stores DBNull in first_mojoodi. Calls in either order are safe: clearing an
            ' already-null column simply writes DBNull again.
            Me(Me.tablebank_info.first_mojoodiColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cheque_setting_orginalRow
        Inherits DataRow

        ''' <summary>
        ''' A DataRow can only be built from a DataRowBuilder, which the owning table supplies when
        ''' it creates rows. Friend keeps this constructor inside the assembly, so callers obtain
        ''' rows from the table, not with New.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is only available
            ' after this call.
            MyBase.New(rb)
            ' Caches the typed table so every property below can reach its DataColumn without a
            ' name lookup. The cast throws InvalidCastException if the row's table is any other
            ' type. Every property dereferences this field, so it must be set before any of them
            ' is used.
            Me.tablecheque_setting_orginal = CType(Me.Table, cheque_setting_orginalDataTable)
        End Sub

        ''' <summary>
        ''' Reads and writes the cheque_name column as a String.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property cheque_name() As String
            Get
                ' This getter has no Try block, so a DBNull stored here surfaces as the raw
                ' InvalidCastException from CType rather than as a StrongTypingException.
                Return CType(Me(Me.tablecheque_setting_orginal.cheque_nameColumn), String)
            End Get
            Set(ByVal value As String)
                ' The DataRow indexer rejects a value it cannot convert to the column's DataType
                ' and raises the column-change events before storing.
                Me(Me.tablecheque_setting_orginal.cheque_nameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The remaining properties share one pattern: a Try around the CType read, a catch that
        ''' turns InvalidCastException into StrongTypingException with a fixed message, and a plain
        ''' indexer write in the setter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property size_temp() As String
            Get
                Try
                    ' CType from Object to String succeeds for any value the column holds except
                    ' DBNull, which raises InvalidCastException and sends control to the catch
                    ' below.
                    Return CType(Me(Me.tablecheque_setting_orginal.size_tempColumn), String)
                Catch e As InvalidCastException
                    ' The original exception is kept as InnerException, so a handler can still
                    ' reach the underlying cast failure. The message text is the same whatever
                    ' caused the InvalidCastException.
                    Throw New StrongTypingException("The value for column 'size_temp' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing or a string goes through the DataRow indexer. Outside
                ' BeginEdit it updates the current value at once; inside an edit it becomes the
                ' proposed value until EndEdit.
                Me(Me.tablecheque_setting_orginal.size_tempColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern as size_temp, on the path column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property path() As String
            Get
                Try
                    ' The value comes back exactly as stored. No trimming or path normalisation
                    ' happens here.
                    Return CType(Me(Me.tablecheque_setting_orginal.pathColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'path' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Nothing checks the string before it is written; any validation is left to the
                ' column and the table's events.
                Me(Me.tablecheque_setting_orginal.pathColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' From here the columns come in groups that share a prefix: a String fname, a String
        ''' ftype, then Integer fsize, location_x, location_y, size_x and size_y. The same group
        ''' repeats for date_adad, date_horoof and qalamkhordegi.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property perferaj_fname() As String
            Get
                Try
                    ' If perferaj_fname holds DBNull, this line throws, and the caller receives a
                    ' StrongTypingException whose message names perferaj_fname and
                    ' cheque_setting_orginal.
                    Return CType(Me(Me.tablecheque_setting_orginal.perferaj_fnameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'perferaj_fname' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.perferaj_fnameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String property in the perferaj group, read and written like perferaj_fname.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property perferaj_ftype() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.perferaj_ftypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'perferaj_ftype' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.perferaj_ftypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First Integer property. Its get converts the boxed column value to Integer rather than
        ''' returning an Object.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property perferaj_fsize() As Integer
            Get
                Try
                    ' For a stored 12 this returns 12. For DBNull, the Visual Basic conversion
                    ' from Object to Integer throws InvalidCastException, which the catch wraps.
                    Return CType(Me(Me.tablecheque_setting_orginal.perferaj_fsizeColumn), Integer)
                Catch e As InvalidCastException
                    ' Integer callers cannot receive Nothing from this getter: a DBNull value
                    ' always ends in this exception, never in a default of 0.
                    Throw New StrongTypingException("The value for column 'perferaj_fsize' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed as it is written, and the indexer converts it to the
                ' column's DataType if that differs, throwing when the conversion is not possible.
                Me(Me.tablecheque_setting_orginal.perferaj_fsizeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Horizontal companion of perferaj_location_y. The two are stored in separate columns and
        ''' can be set or cleared independently.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property perferaj_location_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.perferaj_location_xColumn), Integer)
                Catch e As InvalidCastException
                    ' The message is built from two string pieces joined with &, giving the same
                    ' text form as the single-piece messages elsewhere.
                    Throw New StrongTypingException("The value for column 'perferaj_location_x' in table 'cheque_setting_orginal' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Writing x does not touch perferaj_location_y. A caller that moves both must
                ' assign both properties.
                Me(Me.tablecheque_setting_orginal.perferaj_location_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written the same way as perferaj_location_x.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property perferaj_location_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.perferaj_location_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'perferaj_location_y' in table 'cheque_setting_orginal' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.perferaj_location_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Width-style companion to perferaj_size_y. As with the location pair, each axis has its
        ''' own column and its own DBNull state.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property perferaj_size_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.perferaj_size_xColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'perferaj_size_x' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.perferaj_size_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as perferaj_size_x, on the y column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property perferaj_size_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.perferaj_size_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'perferaj_size_y' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.perferaj_size_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the date_adad group, whose members match the perferaj group one for one.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_adad_fname() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_adad_fnameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_adad_fname' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.date_adad_fnameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read; DBNull leads to StrongTypingException exactly as in date_adad_fname.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_adad_ftype() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_adad_ftypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_adad_ftype' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.date_adad_ftypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read with the same DBNull handling as perferaj_fsize.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_adad_fsize() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_adad_fsizeColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_adad_fsize' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_adad_fsizeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For a stored value of 40 the getter returns 40. For DBNull the caller gets a
        ''' StrongTypingException naming date_adad_location_x.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_adad_location_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_adad_location_xColumn), Integer)
                Catch e As InvalidCastException
                    ' The split ends mid-word ("DBN" & "ull."), but the joined message reads as
                    ' one continuous string.
                    Throw New StrongTypingException("The value for column 'date_adad_location_x' in table 'cheque_setting_orginal' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_adad_location_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mirrors date_adad_location_x for the y column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_adad_location_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_adad_location_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_adad_location_y' in table 'cheque_setting_orginal' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_adad_location_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer property for date_adad_size_x, following the same read, wrap and write steps.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_adad_size_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_adad_size_xColumn), Integer)
                Catch e As InvalidCastException
                    ' Joining with an empty second piece leaves the message text unchanged.
                    Throw New StrongTypingException("The value for column 'date_adad_size_x' in table 'cheque_setting_orginal' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_adad_size_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mirrors date_adad_size_x for the y column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_adad_size_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_adad_size_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_adad_size_y' in table 'cheque_setting_orginal' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_adad_size_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the date_horoof group, again matching the perferaj layout member for member.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_horoof_fname() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_horoof_fnameColumn), String)
                Catch e As InvalidCastException
                    ' The exception names date_horoof_fname, which tells this column apart from
                    ' date_adad_fname when a handler reads the message.
                    Throw New StrongTypingException("The value for column 'date_horoof_fname' in table 'cheque_setting_orginal' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.date_horoof_fnameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read and write, same handling as date_horoof_fname.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_horoof_ftype() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_horoof_ftypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_horoof_ftype' in table 'cheque_setting_orginal' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.date_horoof_ftypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read; a stored 10 returns 10, and DBNull raises StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_horoof_fsize() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_horoof_fsizeColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_horoof_fsize' in table 'cheque_setting_orginal' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_horoof_fsizeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each location and size property in this group reads its own column, so one DBNull column
        ''' does not affect reads of the others.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_horoof_location_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_horoof_location_xColumn), Integer)
                Catch e As InvalidCastException
                    ' Same exception as the other getters, split across two string pieces.
                    Throw New StrongTypingException("The value for column 'date_horoof_location_x' in table 'cheque_setting_orginal' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_horoof_location_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Y counterpart of date_horoof_location_x.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_horoof_location_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_horoof_location_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_horoof_location_y' in table 'cheque_setting_orginal' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_horoof_location_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read and write on date_horoof_size_x.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_horoof_size_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_horoof_size_xColumn), Integer)
                Catch e As InvalidCastException
                    ' The final period is joined on as a separate piece; the resulting message
                    ' matches the others.
                    Throw New StrongTypingException("The value for column 'date_horoof_size_x' in table 'cheque_setting_orginal' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_horoof_size_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Y counterpart of date_horoof_size_x.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property date_horoof_size_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.date_horoof_size_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_horoof_size_y' in table 'cheque_setting_orginal' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.date_horoof_size_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the qalamkhordegi group, with the same seven-member shape as the other groups.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property qalamkhordegi_fname() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.qalamkhordegi_fnameColumn), String)
                Catch e As InvalidCastException
                    ' The wrapped exception keeps the InvalidCastException as InnerException, as
                    ' in every other getter here.
                    Throw New StrongTypingException("The value for column 'qalamkhordegi_fname' in table 'cheque_setting_orginal' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.qalamkhordegi_fnameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String read and write, same handling as qalamkhordegi_fname.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property qalamkhordegi_ftype() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.qalamkhordegi_ftypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qalamkhordegi_ftype' in table 'cheque_setting_orginal' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecheque_setting_orginal.qalamkhordegi_ftypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read. Non-null values come back converted, and DBNull is reported as
        ''' StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property qalamkhordegi_fsize() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.qalamkhordegi_fsizeColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qalamkhordegi_fsize' in table 'cheque_setting_orginal' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.qalamkhordegi_fsizeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Horizontal location column of the qalamkhordegi group.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property qalamkhordegi_location_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.qalamkhordegi_location_xColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qalamkhordegi_location_x' in table 'cheque_setting_orginal' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.qalamkhordegi_location_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Vertical location column, read and written independently of the x column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property qalamkhordegi_location_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.qalamkhordegi_location_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qalamkhordegi_location_y' in table 'cheque_setting_orginal' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.qalamkhordegi_location_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer size along x, same pattern as the other size properties.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property qalamkhordegi_size_x() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.qalamkhordegi_size_xColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qalamkhordegi_size_x' in table 'cheque_setting_orginal' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.qalamkhordegi_size_xColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer size along y. A DBNull here raises StrongTypingException naming
        ''' qalamkhordegi_size_y.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property qalamkhordegi_size_y() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.qalamkhordegi_size_yColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qalamkhordegi_size_y' in table 'cheque_setting_orginal' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecheque_setting_orginal.qalamkhordegi_size_yColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String property with the same Try and StrongTypingException pattern as the other fname
        ''' properties.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property darvagh_fname() As String
            Get
                Try
                    Return CType(Me(Me.tablecheque_setting_orginal.darvagh_fnameColumn), String)
                Catch e As InvalidCastException
                    ' As in the other getters, this runs for any InvalidCastException from the
                    ' CType call, with the caught exception kept as InnerException.
                    Throw New StrongTypingException("The value for column 'darvagh_fname' in table 'cheque_setting_orginal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Written through the DataRow indexer like every other setter, so change events
                ' and row-state tracking apply here too.
                Me(Me.tablecheque_setting_orginal.darvagh_fnameColumn) = value
            End Set
        End Property

    End Class

End Class
