Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FileAccessInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileAccessInfoRowChanging As FileAccessInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileAccessInfoRowChanged As FileAccessInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileAccessInfoRowDeleting As FileAccessInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileAccessInfoRowDeleted As FileAccessInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFileAccessInfoRow(ByVal row As FileAccessInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFileAccessInfoRow(ByVal UserName As String, ByVal FileName As String, ByVal RevID As Short, ByVal Accessed As Date, ByVal AccessType As String, ByVal WithDocument As String, ByVal AccessInfo As String, ByVal UsedCache As Boolean, ByVal UserKey As System.Guid, ByVal DocKey As System.Guid, ByVal DocMasterKey As System.Guid) As FileAccessInfoRow
            Dim rowFileAccessInfoRow As FileAccessInfoRow = CType(Me.NewRow,FileAccessInfoRow)
            Dim columnValuesArray() As Object = New Object() {UserName, FileName, RevID, Accessed, AccessType, WithDocument, AccessInfo, UsedCache, UserKey, DocKey, DocMasterKey}
            rowFileAccessInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFileAccessInfoRow)
            Return rowFileAccessInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileAccessInfoDataTable = CType(MyBase.Clone,FileAccessInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileAccessInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnRevID = MyBase.Columns("RevID")
            Me.columnAccessed = MyBase.Columns("Accessed")
            Me.columnAccessType = MyBase.Columns("AccessType")
            Me.columnWithDocument = MyBase.Columns("WithDocument")
            Me.columnAccessInfo = MyBase.Columns("AccessInfo")
            Me.columnUsedCache = MyBase.Columns("UsedCache")
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnDocKey = MyBase.Columns("DocKey")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnRevID = New Global.System.Data.DataColumn("RevID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevID)
            Me.columnAccessed = New Global.System.Data.DataColumn("Accessed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessed)
            Me.columnAccessType = New Global.System.Data.DataColumn("AccessType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessType)
            Me.columnWithDocument = New Global.System.Data.DataColumn("WithDocument", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithDocument)
            Me.columnAccessInfo = New Global.System.Data.DataColumn("AccessInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessInfo)
            Me.columnUsedCache = New Global.System.Data.DataColumn("UsedCache", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsedCache)
            Me.columnUserKey = New Global.System.Data.DataColumn("UserKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnDocKey = New Global.System.Data.DataColumn("DocKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocKey)
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnUserName.AllowDBNull = false
            Me.columnUserName.MaxLength = 60
            Me.columnRevID.AllowDBNull = false
            Me.columnAccessed.AllowDBNull = false
            Me.columnAccessType.ReadOnly = true
            Me.columnAccessType.Caption = "Column1"
            Me.columnAccessType.MaxLength = 64
            Me.columnWithDocument.ReadOnly = true
            Me.columnWithDocument.MaxLength = 80
            Me.columnAccessInfo.AllowDBNull = false
            Me.columnAccessInfo.MaxLength = 50
            Me.columnUsedCache.AllowDBNull = false
            Me.columnUserKey.AllowDBNull = false
            Me.columnDocKey.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFileAccessInfoRow() As FileAccessInfoRow
            Return CType(Me.NewRow,FileAccessInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileAccessInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileAccessInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FileAccessInfoRowChanged(Me, New FileAccessInfoRowChangeEvent(CType(e.Row,FileAccessInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FileAccessInfoRowChanging(Me, New FileAccessInfoRowChangeEvent(CType(e.Row,FileAccessInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FileAccessInfoRowDeleted(Me, New FileAccessInfoRowChangeEvent(CType(e.Row,FileAccessInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FileAccessInfoRowDeleting(Me, New FileAccessInfoRowChangeEvent(CType(e.Row,FileAccessInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFileAccessInfoRow(ByVal row As FileAccessInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WXData = New WXData()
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
            attribute2.FixedValue = "FileAccessInfoDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProjectTranDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRowKey As Global.System.Data.DataColumn
        
        Private columnacct As Global.System.Data.DataColumn
        
        Private columnalloc_flag As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        Private columnBaseCuryId As Global.System.Data.DataColumn
        
        Private columnbatch_id As Global.System.Data.DataColumn
        
        Private columnbatch_type As Global.System.Data.DataColumn
        
        Private columnbill_batch_id As Global.System.Data.DataColumn
        
        Private columnCpnyId As Global.System.Data.DataColumn
        
        Private columncrtd_datetime As Global.System.Data.DataColumn
        
        Private columncrtd_prog As Global.System.Data.DataColumn
        
        Private columncrtd_user As Global.System.Data.DataColumn
        
        Private columndata1 As Global.System.Data.DataColumn
        
        Private columndetail_num As Global.System.Data.DataColumn
        
        Private columnemployee As Global.System.Data.DataColumn
        
        Private columnfiscalno As Global.System.Data.DataColumn
        
        Private columngl_acct As Global.System.Data.DataColumn
        
        Private columngl_subacct As Global.System.Data.DataColumn
        
        Private columnlupd_datetime As Global.System.Data.DataColumn
        
        Private columnlupd_prog As Global.System.Data.DataColumn
        
        Private columnlupd_user As Global.System.Data.DataColumn
        
        Private columnpjt_entity As Global.System.Data.DataColumn
        
        Private columnpost_date As Global.System.Data.DataColumn
        
        Private columnproject As Global.System.Data.DataColumn
        
        Private columnSubcontract As Global.System.Data.DataColumn
        
        Private columnsystem_cd As Global.System.Data.DataColumn
        
        Private columntrans_date As Global.System.Data.DataColumn
        
        Private columntr_comment As Global.System.Data.DataColumn
        
        Private columntr_id01 As Global.System.Data.DataColumn
        
        Private columntr_id02 As Global.System.Data.DataColumn
        
        Private columntr_id03 As Global.System.Data.DataColumn
        
        Private columntr_id04 As Global.System.Data.DataColumn
        
        Private columntr_id05 As Global.System.Data.DataColumn
        
        Private columntr_id06 As Global.System.Data.DataColumn
        
        Private columntr_id07 As Global.System.Data.DataColumn
        
        Private columntr_id08 As Global.System.Data.DataColumn
        
        Private columntr_id09 As Global.System.Data.DataColumn
        
        Private columntr_id10 As Global.System.Data.DataColumn
        
        Private columntr_id23 As Global.System.Data.DataColumn
        
        Private columntr_id24 As Global.System.Data.DataColumn
        
        Private columntr_id25 As Global.System.Data.DataColumn
        
        Private columntr_id26 As Global.System.Data.DataColumn
        
        Private columntr_id27 As Global.System.Data.DataColumn
        
        Private columntr_id28 As Global.System.Data.DataColumn
        
        Private columntr_id29 As Global.System.Data.DataColumn
        
        Private columntr_id30 As Global.System.Data.DataColumn
        
        Private columntr_id31 As Global.System.Data.DataColumn
        
        Private columntr_id32 As Global.System.Data.DataColumn
        
        Private columntr_status As Global.System.Data.DataColumn
        
        Private columnunit_of_measure As Global.System.Data.DataColumn
        
        Private columnunits As Global.System.Data.DataColumn
        
        Private columnuser1 As Global.System.Data.DataColumn
        
        Private columnuser2 As Global.System.Data.DataColumn
        
        Private columnuser3 As Global.System.Data.DataColumn
        
        Private columnuser4 As Global.System.Data.DataColumn
        
        Private columnvendor_num As Global.System.Data.DataColumn
        
        Private columnvoucher_line As Global.System.Data.DataColumn
        
        Private columnvoucher_num As Global.System.Data.DataColumn
        
        Private columnemp_name As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnequip_id As Global.System.Data.DataColumn
        
        Private columninvtid As Global.System.Data.DataColumn
        
        Private columnlotsernbr As Global.System.Data.DataColumn
        
        Private columnsiteid As Global.System.Data.DataColumn
        
        Private columntr_id11 As Global.System.Data.DataColumn
        
        Private columntr_id12 As Global.System.Data.DataColumn
        
        Private columntr_id13 As Global.System.Data.DataColumn
        
        Private columntr_id14 As Global.System.Data.DataColumn
        
        Private columntr_id15 As Global.System.Data.DataColumn
        
        Private columntr_id16 As Global.System.Data.DataColumn
        
        Private columntr_id17 As Global.System.Data.DataColumn
        
        Private columntr_id18 As Global.System.Data.DataColumn
        
        Private columntr_id19 As Global.System.Data.DataColumn
        
        Private columntr_id20 As Global.System.Data.DataColumn
        
        Private columntr_id21 As Global.System.Data.DataColumn
        
        Private columntr_id22 As Global.System.Data.DataColumn
        
        Private columntr_status2 As Global.System.Data.DataColumn
        
        Private columntr_status3 As Global.System.Data.DataColumn
        
        Private columnwhseloc As Global.System.Data.DataColumn
        
        Private columnDescr As Global.System.Data.DataColumn
        
        Private columnIsXTS As Global.System.Data.DataColumn
        
        Private columnDocMasterKey As Global.System.Data.DataColumn
        
        Private columnDocTitle As Global.System.Data.DataColumn
        
        Private columnAcct_Type As Global.System.Data.DataColumn
        
        Private columnAcct_TranClass As Global.System.Data.DataColumn
        
        Private columnAcct_Class As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectTranDetail"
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
        Public ReadOnly Property RowKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property acctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alloc_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalloc_flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseCuryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCuryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property batch_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbatch_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property batch_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbatch_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bill_batch_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbill_batch_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CpnyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpnyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crtd_datetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrtd_datetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crtd_progColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrtd_prog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crtd_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrtd_user
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndata1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property detail_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetail_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property employeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fiscalnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiscalno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gl_acctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngl_acct
            End Get
        End Property
        
    End Class
    
End Class
