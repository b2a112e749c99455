Option Strict Off
Option Explicit On

Partial Public Class cyvoro2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cheque_settingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncheque_name = New Global.System.Data.DataColumn("cheque_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheque_name)
            Me.columnsize_temp = New Global.System.Data.DataColumn("size_temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsize_temp)
            Me.columnpath = New Global.System.Data.DataColumn("path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpath)
            Me.columnperferaj_fname = New Global.System.Data.DataColumn("perferaj_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_fname)
            Me.columnperferaj_ftype = New Global.System.Data.DataColumn("perferaj_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_ftype)
            Me.columnperferaj_fsize = New Global.System.Data.DataColumn("perferaj_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_fsize)
            Me.columnperferaj_location_x = New Global.System.Data.DataColumn("perferaj_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_location_x)
            Me.columnperferaj_location_y = New Global.System.Data.DataColumn("perferaj_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_location_y)
            Me.columnperferaj_size_x = New Global.System.Data.DataColumn("perferaj_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_size_x)
            Me.columnperferaj_size_y = New Global.System.Data.DataColumn("perferaj_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperferaj_size_y)
            Me.columndate_adad_fname = New Global.System.Data.DataColumn("date_adad_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_fname)
            Me.columndate_adad_ftype = New Global.System.Data.DataColumn("date_adad_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_ftype)
            Me.columndate_adad_fsize = New Global.System.Data.DataColumn("date_adad_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_fsize)
            Me.columndate_adad_location_x = New Global.System.Data.DataColumn("date_adad_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_location_x)
            Me.columndate_adad_location_y = New Global.System.Data.DataColumn("date_adad_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_location_y)
            Me.columndate_adad_size_x = New Global.System.Data.DataColumn("date_adad_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_size_x)
            Me.columndate_adad_size_y = New Global.System.Data.DataColumn("date_adad_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_adad_size_y)
            Me.columndate_horoof_fname = New Global.System.Data.DataColumn("date_horoof_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_fname)
            Me.columndate_horoof_ftype = New Global.System.Data.DataColumn("date_horoof_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_ftype)
            Me.columndate_horoof_fsize = New Global.System.Data.DataColumn("date_horoof_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_fsize)
            Me.columndate_horoof_location_x = New Global.System.Data.DataColumn("date_horoof_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_location_x)
            Me.columndate_horoof_location_y = New Global.System.Data.DataColumn("date_horoof_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_location_y)
            Me.columndate_horoof_size_x = New Global.System.Data.DataColumn("date_horoof_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_size_x)
            Me.columndate_horoof_size_y = New Global.System.Data.DataColumn("date_horoof_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_horoof_size_y)
            Me.columnqalamkhordegi_fname = New Global.System.Data.DataColumn("qalamkhordegi_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_fname)
            Me.columnqalamkhordegi_ftype = New Global.System.Data.DataColumn("qalamkhordegi_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_ftype)
            Me.columnqalamkhordegi_fsize = New Global.System.Data.DataColumn("qalamkhordegi_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_fsize)
            Me.columnqalamkhordegi_location_x = New Global.System.Data.DataColumn("qalamkhordegi_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_location_x)
            Me.columnqalamkhordegi_location_y = New Global.System.Data.DataColumn("qalamkhordegi_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_location_y)
            Me.columnqalamkhordegi_size_x = New Global.System.Data.DataColumn("qalamkhordegi_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_size_x)
            Me.columnqalamkhordegi_size_y = New Global.System.Data.DataColumn("qalamkhordegi_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqalamkhordegi_size_y)
            Me.columndarvagh_fname = New Global.System.Data.DataColumn("darvagh_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_fname)
            Me.columndarvagh_ftype = New Global.System.Data.DataColumn("darvagh_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_ftype)
            Me.columndarvagh_fsize = New Global.System.Data.DataColumn("darvagh_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_fsize)
            Me.columndarvagh_location_x = New Global.System.Data.DataColumn("darvagh_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_location_x)
            Me.columndarvagh_location_y = New Global.System.Data.DataColumn("darvagh_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_location_y)
            Me.columndarvagh_size_x = New Global.System.Data.DataColumn("darvagh_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_size_x)
            Me.columndarvagh_size_y = New Global.System.Data.DataColumn("darvagh_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndarvagh_size_y)
            Me.columnmablaq_horoof_fname = New Global.System.Data.DataColumn("mablaq_horoof_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_fname)
            Me.columnmablaq_horoof_ftype = New Global.System.Data.DataColumn("mablaq_horoof_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_ftype)
            Me.columnmablaq_horoof_fsize = New Global.System.Data.DataColumn("mablaq_horoof_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_fsize)
            Me.columnmablaq_horoof_location_x = New Global.System.Data.DataColumn("mablaq_horoof_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_location_x)
            Me.columnmablaq_horoof_location_y = New Global.System.Data.DataColumn("mablaq_horoof_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_location_y)
            Me.columnmablaq_horoof_size_x = New Global.System.Data.DataColumn("mablaq_horoof_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_size_x)
            Me.columnmablaq_horoof_size_y = New Global.System.Data.DataColumn("mablaq_horoof_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_horoof_size_y)
            Me.columnmablaq_adad_fname = New Global.System.Data.DataColumn("mablaq_adad_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_fname)
            Me.columnmablaq_adad_ftype = New Global.System.Data.DataColumn("mablaq_adad_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_ftype)
            Me.columnmablaq_adad_fsize = New Global.System.Data.DataColumn("mablaq_adad_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_fsize)
            Me.columnmablaq_adad_location_x = New Global.System.Data.DataColumn("mablaq_adad_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_location_x)
            Me.columnmablaq_adad_location_y = New Global.System.Data.DataColumn("mablaq_adad_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_location_y)
            Me.columnmablaq_adad_size_x = New Global.System.Data.DataColumn("mablaq_adad_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_size_x)
            Me.columnmablaq_adad_size_y = New Global.System.Data.DataColumn("mablaq_adad_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_adad_size_y)
            Me.columnmablaq_toman_fname = New Global.System.Data.DataColumn("mablaq_toman_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_fname)
            Me.columnmablaq_toman_ftype = New Global.System.Data.DataColumn("mablaq_toman_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_ftype)
            Me.columnmablaq_toman_fsize = New Global.System.Data.DataColumn("mablaq_toman_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_fsize)
            Me.columnmablaq_toman_location_x = New Global.System.Data.DataColumn("mablaq_toman_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_location_x)
            Me.columnmablaq_toman_location_y = New Global.System.Data.DataColumn("mablaq_toman_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_location_y)
            Me.columnmablaq_toman_size_x = New Global.System.Data.DataColumn("mablaq_toman_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_size_x)
            Me.columnmablaq_toman_size_y = New Global.System.Data.DataColumn("mablaq_toman_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmablaq_toman_size_y)
            Me.columnhavalehkard_fname = New Global.System.Data.DataColumn("havalehkard_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_fname)
            Me.columnhavalehkard_ftype = New Global.System.Data.DataColumn("havalehkard_ftype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_ftype)
            Me.columnhavalehkard_fsize = New Global.System.Data.DataColumn("havalehkard_fsize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_fsize)
            Me.columnhavalehkard_location_x = New Global.System.Data.DataColumn("havalehkard_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_location_x)
            Me.columnhavalehkard_location_y = New Global.System.Data.DataColumn("havalehkard_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_location_y)
            Me.columnhavalehkard_size_x = New Global.System.Data.DataColumn("havalehkard_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_size_x)
            Me.columnhavalehkard_size_y = New Global.System.Data.DataColumn("havalehkard_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhavalehkard_size_y)
            Me.columnpic_size_x = New Global.System.Data.DataColumn("pic_size_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_size_x)
            Me.columnpic_size_y = New Global.System.Data.DataColumn("pic_size_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_size_y)
            Me.columnpic_location_x = New Global.System.Data.DataColumn("pic_location_x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_location_x)
            Me.columnpic_location_y = New Global.System.Data.DataColumn("pic_location_y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpic_location_y)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncheque_name}, true))
            Me.columncheque_name.AllowDBNull = false
            Me.columncheque_name.Unique = true
            Me.columncheque_name.MaxLength = 50
            Me.columnsize_temp.MaxLength = 50
            Me.columnpath.MaxLength = 50
            Me.columnperferaj_fname.MaxLength = 50
            Me.columnperferaj_ftype.MaxLength = 50
            Me.columndate_adad_fname.MaxLength = 50
            Me.columndate_adad_ftype.MaxLength = 50
            Me.columndate_horoof_fname.MaxLength = 50
            Me.columndate_horoof_ftype.MaxLength = 50
            Me.columnqalamkhordegi_fname.MaxLength = 50
            Me.columnqalamkhordegi_ftype.MaxLength = 50
            Me.columndarvagh_fname.MaxLength = 50
            Me.columndarvagh_ftype.MaxLength = 50
            Me.columnmablaq_horoof_fname.MaxLength = 50
            Me.columnmablaq_horoof_ftype.MaxLength = 50
            Me.columnmablaq_adad_fname.MaxLength = 50
            Me.columnmablaq_adad_ftype.MaxLength = 50
            Me.columnmablaq_toman_fname.MaxLength = 50
            Me.columnmablaq_toman_ftype.MaxLength = 50
            Me.columnhavalehkard_fname.MaxLength = 50
            Me.columnhavalehkard_ftype.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newcheque_settingRow() As cheque_settingRow
            Return CType(Me.NewRow,cheque_settingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cheque_settingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cheque_settingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cheque_settingRowChanged(Me, New cheque_settingRowChangeEvent(CType(e.Row,cheque_settingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cheque_settingRowChanging(Me, New cheque_settingRowChangeEvent(CType(e.Row,cheque_settingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cheque_settingRowDeleted(Me, New cheque_settingRowChangeEvent(CType(e.Row,cheque_settingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cheque_settingRowDeleting(Me, New cheque_settingRowChangeEvent(CType(e.Row,cheque_settingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removecheque_settingRow(ByVal row As cheque_settingRow)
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
            attribute2.FixedValue = "cheque_settingDataTable"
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
    Partial Public Class letterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnum As Global.System.Data.DataColumn
        
        Private columngirandeh As Global.System.Data.DataColumn
        
        Private columng_add As Global.System.Data.DataColumn
        
        Private columndesc As Global.System.Data.DataColumn
        
        Private columncurrent_date As Global.System.Data.DataColumn
        
        Private columncurrent_user As Global.System.Data.DataColumn
        
        Private columncurrent_time As Global.System.Data.DataColumn
        
        Private columncompany_name As Global.System.Data.DataColumn
        
        Private columnmanager As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnmobile As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnadvertisement As Global.System.Data.DataColumn
        
        Private columnadd As Global.System.Data.DataColumn
        
        Private columntolidat As Global.System.Data.DataColumn
        
        Private columnend As Global.System.Data.DataColumn
        
        Private columnstart As Global.System.Data.DataColumn
        
        Private columng_tel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "letter"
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
        Public ReadOnly Property numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property girandehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngirandeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property g_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property current_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property current_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_user
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property current_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property company_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property managerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property advertisementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadvertisement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tolidatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntolidat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property startColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property g_telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng_tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event letterRowChanging As letterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event letterRowChanged As letterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event letterRowDeleting As letterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event letterRowDeleted As letterRowChangeEventHandler
        
    End Class
    
End Class
