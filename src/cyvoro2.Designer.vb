Option Strict Off
Option Explicit On

Partial Public Class cyvoro2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class infoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnum As Global.System.Data.DataColumn
        
        Private columncheck_date As Global.System.Data.DataColumn
        
        Private columnprice As Global.System.Data.DataColumn
        
        Private columndar_vaghe As Global.System.Data.DataColumn
        
        Private columndesc As Global.System.Data.DataColumn
        
        Private columncurrent_date As Global.System.Data.DataColumn
        
        Private columncurrent_user As Global.System.Data.DataColumn
        
        Private columncurrent_time As Global.System.Data.DataColumn
        
        Private columnhavaleh_kard As Global.System.Data.DataColumn
        
        Private columnposht_nevisi As Global.System.Data.DataColumn
        
        Private columnnesf As Global.System.Data.DataColumn
        
        Private columntoman As Global.System.Data.DataColumn
        
        Private columnperferaj As Global.System.Data.DataColumn
        
        Private columnalarm_result As Global.System.Data.DataColumn
        
        Private columngirandeh As Global.System.Data.DataColumn
        
        Private columng_tel As Global.System.Data.DataColumn
        
        Private columng_add As Global.System.Data.DataColumn
        
        Private columnbank_name As Global.System.Data.DataColumn
        
        Private columnstart As Global.System.Data.DataColumn
        
        Private columnend As Global.System.Data.DataColumn
        
        Private columnbank_code As Global.System.Data.DataColumn
        
        Private columncheq_num As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event infoRowDeleted As infoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddinfoRow(ByVal row As infoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddinfoRow(ByVal num As Integer, ByVal check_date As String, ByVal price As Double, ByVal dar_vaghe As String, ByVal desc As String, ByVal current_date As String, ByVal current_user As String, ByVal current_time As String, ByVal havaleh_kard As String, ByVal posht_nevisi As String, ByVal nesf As Boolean, ByVal toman As Boolean, ByVal perferaj As Boolean, ByVal alarm_result As String, ByVal girandeh As String, ByVal g_tel As String, ByVal g_add As String, ByVal bank_name As String, ByVal start As String, ByVal _end As String, ByVal bank_code As Integer, ByVal cheq_num As String) As infoRow
            Dim rowinfoRow As infoRow = CType(Me.NewRow,infoRow)
            Dim columnValuesArray() As Object = New Object() {num, check_date, price, dar_vaghe, desc, current_date, current_user, current_time, havaleh_kard, posht_nevisi, nesf, toman, perferaj, alarm_result, girandeh, g_tel, g_add, bank_name, start, _end, bank_code, cheq_num}
            rowinfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowinfoRow)
            Return rowinfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynum(ByVal num As Integer) As infoRow
            Return CType(Me.Rows.Find(New Object() {num}),infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As infoDataTable = CType(MyBase.Clone,infoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New infoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columncheck_date = MyBase.Columns("check_date")
            Me.columnprice = MyBase.Columns("price")
            Me.columndar_vaghe = MyBase.Columns("dar_vaghe")
            Me.columndesc = MyBase.Columns("desc")
            Me.columncurrent_date = MyBase.Columns("current_date")
            Me.columncurrent_user = MyBase.Columns("current_user")
            Me.columncurrent_time = MyBase.Columns("current_time")
            Me.columnhavaleh_kard = MyBase.Columns("havaleh_kard")
            Me.columnposht_nevisi = MyBase.Columns("posht_nevisi")
            Me.columnnesf = MyBase.Columns("nesf")
            Me.columntoman = MyBase.Columns("toman")
            Me.columnperferaj = MyBase.Columns("perferaj")
            Me.columnalarm_result = MyBase.Columns("alarm_result")
            Me.columngirandeh = MyBase.Columns("girandeh")
            Me.columng_tel = MyBase.Columns("g_tel")
            Me.columng_add = MyBase.Columns("g_add")
            Me.columnbank_name = MyBase.Columns("bank_name")
            Me.columnstart = MyBase.Columns("start")
            Me.columnend = MyBase.Columns("end")
            Me.columnbank_code = MyBase.Columns("bank_code")
            Me.columncheq_num = MyBase.Columns("cheq_num")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columncheck_date = New Global.System.Data.DataColumn("check_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheck_date)
            Me.columnprice = New Global.System.Data.DataColumn("price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice)
            Me.columndar_vaghe = New Global.System.Data.DataColumn("dar_vaghe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndar_vaghe)
            Me.columndesc = New Global.System.Data.DataColumn("desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc)
            Me.columncurrent_date = New Global.System.Data.DataColumn("current_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_date)
            Me.columncurrent_user = New Global.System.Data.DataColumn("current_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_user)
            Me.columncurrent_time = New Global.System.Data.DataColumn("current_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_time)
            Me.columnhavaleh_kard = New Global.System.Data.DataColumn("havaleh_kard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavaleh_kard)
            Me.columnposht_nevisi = New Global.System.Data.DataColumn("posht_nevisi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposht_nevisi)
            Me.columnnesf = New Global.System.Data.DataColumn("nesf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnesf)
            Me.columntoman = New Global.System.Data.DataColumn("toman", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoman)
            Me.columnperferaj = New Global.System.Data.DataColumn("perferaj", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj)
            Me.columnalarm_result = New Global.System.Data.DataColumn("alarm_result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalarm_result)
            Me.columngirandeh = New Global.System.Data.DataColumn("girandeh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirandeh)
            Me.columng_tel = New Global.System.Data.DataColumn("g_tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng_tel)
            Me.columng_add = New Global.System.Data.DataColumn("g_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng_add)
            Me.columnbank_name = New Global.System.Data.DataColumn("bank_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_name)
            Me.columnstart = New Global.System.Data.DataColumn("start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstart)
            Me.columnend = New Global.System.Data.DataColumn("end", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnend.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "endColumn")
            Me.columnend.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnend")
            Me.columnend.ExtendedProperties.Add("Generator_UserColumnName", "end")
            MyBase.Columns.Add(Me.columnend)
            Me.columnbank_code = New Global.System.Data.DataColumn("bank_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_code)
            Me.columncheq_num = New Global.System.Data.DataColumn("cheq_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheq_num)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnum}, true))
            Me.columnnum.AllowDBNull = false
            Me.columnnum.Unique = true
            Me.columncheck_date.MaxLength = 15
            Me.columndar_vaghe.MaxLength = 250
            Me.columndesc.MaxLength = 50
            Me.columncurrent_date.MaxLength = 40
            Me.columncurrent_user.MaxLength = 100
            Me.columncurrent_time.MaxLength = 20
            Me.columnhavaleh_kard.MaxLength = 150
            Me.columnposht_nevisi.MaxLength = 150
            Me.columnalarm_result.DefaultValue = CType("no",String)
            Me.columnalarm_result.MaxLength = 50
            Me.columngirandeh.MaxLength = 150
            Me.columng_tel.MaxLength = 150
            Me.columng_add.MaxLength = 250
            Me.columnbank_name.MaxLength = 100
            Me.columnstart.MaxLength = 150
            Me.columnend.MaxLength = 150
            Me.columncheq_num.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewinfoRow() As infoRow
            Return CType(Me.NewRow,infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New infoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(infoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.infoRowChangedEvent) Is Nothing) Then
                RaiseEvent infoRowChanged(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.infoRowChangingEvent) Is Nothing) Then
                RaiseEvent infoRowChanging(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.infoRowDeletedEvent) Is Nothing) Then
                RaiseEvent infoRowDeleted(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.infoRowDeletingEvent) Is Nothing) Then
                RaiseEvent infoRowDeleting(Me, New infoRowChangeEvent(CType(e.Row,infoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveinfoRow(ByVal row As infoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cyvoro2 = New cyvoro2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "infoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cheque_settingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncheque_name As Global.System.Data.DataColumn
        
        Private columnsize_temp As Global.System.Data.DataColumn
        
        Private columnpath As Global.System.Data.DataColumn
        
        Private columnperferaj_fname As Global.System.Data.DataColumn
        
        Private columnperferaj_ftype As Global.System.Data.DataColumn
        
        Private columnperferaj_fsize As Global.System.Data.DataColumn
        
        Private columnperferaj_location_x As Global.System.Data.DataColumn
        
        Private columnperferaj_location_y As Global.System.Data.DataColumn
        
        Private columnperferaj_size_x As Global.System.Data.DataColumn
        
        Private columnperferaj_size_y As Global.System.Data.DataColumn
        
        Private columndate_adad_fname As Global.System.Data.DataColumn
        
        Private columndate_adad_ftype As Global.System.Data.DataColumn
        
        Private columndate_adad_fsize As Global.System.Data.DataColumn
        
        Private columndate_adad_location_x As Global.System.Data.DataColumn
        
        Private columndate_adad_location_y As Global.System.Data.DataColumn
        
        Private columndate_adad_size_x As Global.System.Data.DataColumn
        
        Private columndate_adad_size_y As Global.System.Data.DataColumn
        
        Private columndate_horoof_fname As Global.System.Data.DataColumn
        
        Private columndate_horoof_ftype As Global.System.Data.DataColumn
        
        Private columndate_horoof_fsize As Global.System.Data.DataColumn
        
        Private columndate_horoof_location_x As Global.System.Data.DataColumn
        
        Private columndate_horoof_location_y As Global.System.Data.DataColumn
        
        Private columndate_horoof_size_x As Global.System.Data.DataColumn
        
        Private columndate_horoof_size_y As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_fname As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_ftype As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_fsize As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_location_x As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_location_y As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_size_x As Global.System.Data.DataColumn
        
        Private columnqalamkhordegi_size_y As Global.System.Data.DataColumn
        
        Private columndarvagh_fname As Global.System.Data.DataColumn
        
        Private columndarvagh_ftype As Global.System.Data.DataColumn
        
        Private columndarvagh_fsize As Global.System.Data.DataColumn
        
        Private columndarvagh_location_x As Global.System.Data.DataColumn
        
        Private columndarvagh_location_y As Global.System.Data.DataColumn
        
        Private columndarvagh_size_x As Global.System.Data.DataColumn
        
        Private columndarvagh_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_horoof_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_adad_size_y As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_fname As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_ftype As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_fsize As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_location_x As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_location_y As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_size_x As Global.System.Data.DataColumn
        
        Private columnmablaq_toman_size_y As Global.System.Data.DataColumn
        
        Private columnhavalehkard_fname As Global.System.Data.DataColumn
        
        Private columnhavalehkard_ftype As Global.System.Data.DataColumn
        
        Private columnhavalehkard_fsize As Global.System.Data.DataColumn
        
        Private columnhavalehkard_location_x As Global.System.Data.DataColumn
        
        Private columnhavalehkard_location_y As Global.System.Data.DataColumn
        
        Private columnhavalehkard_size_x As Global.System.Data.DataColumn
        
        Private columnhavalehkard_size_y As Global.System.Data.DataColumn
        
        Private columnpic_size_x As Global.System.Data.DataColumn
        
        Private columnpic_size_y As Global.System.Data.DataColumn
        
        Private columnpic_location_x As Global.System.Data.DataColumn
        
        Private columnpic_location_y As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cheque_setting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cheque_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheque_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property size_tempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsize_temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property perferaj_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperferaj_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_adad_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_adad_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_fname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_ftypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_ftype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_fsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_fsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_location_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_location_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_location_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_location_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_size_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_size_x
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_horoof_size_yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_horoof_size_y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qalamkhordegi_fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqalamkhordegi_fname
            End Get
        End Property
        
    End Class
    
End Class
