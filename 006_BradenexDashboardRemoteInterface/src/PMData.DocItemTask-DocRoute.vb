' Defines part of the PMData typed DataSet: the schema, row factory, row-change event relays and
' XML schema hook of the DocItemTask table, plus the constructors and column accessors of the
' DocRoute table. DocItemTask rows follow a fixed path. InitClass builds the columns first,
' NewDocItemTaskRow then yields a typed row carrying the column defaults, and each change or
' delete passes through the overridden On* handlers, which forward it as a typed event.
' GetTypedTableSchema lets XML serialization describe the table, adding the dataset schema to a
' shared XmlSchemaSet only when no matching copy is already there. DocRoute tables are built
' fresh, copied from an untyped table's settings, or restored from serialized data.
Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocItemTaskDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the table schema in one pass: each DataColumn is created with its name and CLR
        ''' type, kept in its field for the typed accessors, and added at once. Ordinals therefore
        ''' follow this order: on an empty table ItemTaskKey is 0 and UpdateTS, the 61st column, is
        ''' 60. Reordering these lines changes ItemArray positions and any code that reads columns
        ''' by index. Constraints, nullability, defaults and read-only flags are applied only after
        ''' every column exists, since a constraint can only name columns already in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ItemTaskKey has no default value, so every new row starts with DBNull here. The
            ' caller must assign a Guid before adding the row, because of the non-null and
            ' primary-key rules set below.
            Me.columnItemTaskKey = New Global.System.Data.DataColumn("ItemTaskKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTaskKey)
            ' DocItemKey is made non-null below but gets no default, so it too must be set before
            ' Rows.Add. No foreign-key constraint is created in this method, so its value is not
            ' checked against another table here.
            Me.columnDocItemKey = New Global.System.Data.DataColumn("DocItemKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocItemKey)
            Me.columnLinkedLineKey = New Global.System.Data.DataColumn("LinkedLineKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedLineKey)
            Me.columnLinkedRFQKey = New Global.System.Data.DataColumn("LinkedRFQKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedRFQKey)
            Me.columnLinkedCCCKey = New Global.System.Data.DataColumn("LinkedCCCKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedCCCKey)
            ' None of the string columns, including the csString ones, sets a MaxLength in this
            ' method, so the table accepts text of any length in them.
            Me.columnProjEntity = New Global.System.Data.DataColumn("ProjEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjEntity)
            Me.columnAccountCategory = New Global.System.Data.DataColumn("AccountCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCategory)
            Me.columnSubcontract = New Global.System.Data.DataColumn("Subcontract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontract)
            Me.columnSubChangeOrder = New Global.System.Data.DataColumn("SubChangeOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubChangeOrder)
            Me.columnCostType = New Global.System.Data.DataColumn("CostType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostType)
            Me.columnGLAcct = New Global.System.Data.DataColumn("GLAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLAcct)
            Me.columnGLSub = New Global.System.Data.DataColumn("GLSub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLSub)
            Me.columnLaborClass = New Global.System.Data.DataColumn("LaborClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaborClass)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnRetentionMethod = New Global.System.Data.DataColumn("RetentionMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetentionMethod)
            Me.columnVendor = New Global.System.Data.DataColumn("Vendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor)
            Me.columnProjectReference = New Global.System.Data.DataColumn("ProjectReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectReference)
            ' ItemPercent is a Short, so only whole values from -32768 to 32767 can be stored. It
            ' is also made non-null below with no default, so each new row must set it.
            Me.columnItemPercent = New Global.System.Data.DataColumn("ItemPercent", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPercent)
            ' Money and quantity columns use Decimal rather than Double, so sums such as 0.10 +
            ' 0.20 computed from these fields stay exactly 0.30.
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnRevenueAmount = New Global.System.Data.DataColumn("RevenueAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevenueAmount)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnExpenseAmount = New Global.System.Data.DataColumn("ExpenseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseAmount)
            Me.columnStoredAmount = New Global.System.Data.DataColumn("StoredAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoredAmount)
            Me.columnWorkAmount = New Global.System.Data.DataColumn("WorkAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkAmount)
            Me.columnRetentionAmount = New Global.System.Data.DataColumn("RetentionAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetentionAmount)
            Me.columnSMRetentionAmount = New Global.System.Data.DataColumn("SMRetentionAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMRetentionAmount)
            Me.columnSOVWork = New Global.System.Data.DataColumn("SOVWork", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOVWork)
            Me.columnSOVMaterials = New Global.System.Data.DataColumn("SOVMaterials", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOVMaterials)
            Me.columnMarkupRate = New Global.System.Data.DataColumn("MarkupRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkupRate)
            Me.columncsAmount = New Global.System.Data.DataColumn("csAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsAmount)
            Me.columncsValue = New Global.System.Data.DataColumn("csValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsValue)
            Me.columncsQty = New Global.System.Data.DataColumn("csQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsQty)
            Me.columncsNumber = New Global.System.Data.DataColumn("csNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNumber)
            ' These three Boolean columns are all made non-null below. MarkupControl and csCheck
            ' default to False, but csFlag gets no default, so a new row must set csFlag before it
            ' can be added.
            Me.columnMarkupControl = New Global.System.Data.DataColumn("MarkupControl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarkupControl)
            Me.columncsCheck = New Global.System.Data.DataColumn("csCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCheck)
            Me.columncsFlag = New Global.System.Data.DataColumn("csFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsFlag)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columncsNote = New Global.System.Data.DataColumn("csNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNote)
            Me.columncsCode = New Global.System.Data.DataColumn("csCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCode)
            Me.columncsString016 = New Global.System.Data.DataColumn("csString016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString016)
            Me.columncsString030 = New Global.System.Data.DataColumn("csString030", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString030)
            Me.columncsString040 = New Global.System.Data.DataColumn("csString040", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString040)
            Me.columncsString050 = New Global.System.Data.DataColumn("csString050", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString050)
            Me.columncsString060 = New Global.System.Data.DataColumn("csString060", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString060)
            Me.columncsString080 = New Global.System.Data.DataColumn("csString080", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString080)
            Me.columncsString100 = New Global.System.Data.DataColumn("csString100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString100)
            Me.columncsString120 = New Global.System.Data.DataColumn("csString120", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString120)
            Me.columncsString240 = New Global.System.Data.DataColumn("csString240", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString240)
            Me.columncsContactKey = New Global.System.Data.DataColumn("csContactKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsContactKey)
            Me.columncsKey = New Global.System.Data.DataColumn("csKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsKey)
            Me.columncsDate = New Global.System.Data.DataColumn("csDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsDate)
            Me.columncsWhen = New Global.System.Data.DataColumn("csWhen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsWhen)
            ' Created is non-null without a default, so together with ItemTaskKey, DocItemKey,
            ' ItemPercent and csFlag it must be assigned on every new row before Rows.Add.
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnLinkedEstimate = New Global.System.Data.DataColumn("LinkedEstimate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedEstimate)
            Me.columnLinkedQuote = New Global.System.Data.DataColumn("LinkedQuote", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedQuote)
            Me.columnLinkedExpense = New Global.System.Data.DataColumn("LinkedExpense", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedExpense)
            Me.columnLinkedLines = New Global.System.Data.DataColumn("LinkedLines", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedLines)
            Me.columnLinkedContact = New Global.System.Data.DataColumn("LinkedContact", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedContact)
            Me.columnLinkedRFQSC = New Global.System.Data.DataColumn("LinkedRFQSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedRFQSC)
            Me.columnLinkedStatus = New Global.System.Data.DataColumn("LinkedStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedStatus)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The final True makes this unique constraint the table's primary key. Rows.Find then
            ' works on ItemTaskKey, and adding a row whose Guid is already present raises
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey56", New Global.System.Data.DataColumn() {Me.columnItemTaskKey}, true))
            Me.columnItemTaskKey.AllowDBNull = false
            ' Restates the uniqueness the constraint above already gives ItemTaskKey.
            Me.columnItemTaskKey.Unique = true
            Me.columnDocItemKey.AllowDBNull = false
            ' Only LinkedLineKey gets a display caption; every other column keeps its column name
            ' as caption, so bound grids show headers such as ItemTaskKey as they stand.
            Me.columnLinkedLineKey.Caption = "Linked Item Key"
            Me.columnCostType.AllowDBNull = false
            ' CostType is non-null but defaults to SP, so rows created through NewRow meet the
            ' rule without the caller setting it. Assigning DBNull explicitly still fails.
            Me.columnCostType.DefaultValue = CType("SP",String)
            Me.columnItemPercent.AllowDBNull = false
            Me.columnMarkupControl.AllowDBNull = false
            Me.columnMarkupControl.DefaultValue = CType(false,Boolean)
            Me.columncsCheck.AllowDBNull = false
            Me.columncsCheck.DefaultValue = CType(false,Boolean)
            Me.columncsFlag.AllowDBNull = false
            Me.columnCreated.AllowDBNull = false
            ' ReadOnly only guards rows already in the table. Values can be set on a detached row
            ' before Rows.Add, or written by loading from a data source, but later assignments in
            ' code raise ReadOnlyException. The same holds for every column flagged below.
            Me.columnLinkedEstimate.ReadOnly = true
            Me.columnLinkedQuote.ReadOnly = true
            Me.columnLinkedExpense.ReadOnly = true
            Me.columnLinkedLines.ReadOnly = true
            Me.columnLinkedContact.ReadOnly = true
            Me.columnLinkedRFQSC.ReadOnly = true
            Me.columnLinkedStatus.ReadOnly = true
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying the column defaults: CostType SP, with MarkupControl and
        ''' csCheck False. NewRow builds the row through NewRowFromBuilder below, which is why this
        ''' cast cannot fail. The row is not in the table until the caller adds it, and the non-null
        ''' columns without defaults must be filled first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocItemTaskRow() As DocItemTaskRow
            Return CType(Me.NewRow,DocItemTaskRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow, and the base class's own row creation, come through here. Returning the
        ''' typed row is what makes every row of this table a DocItemTaskRow, which the casts in the
        ''' event relays below rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocItemTaskRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so row arrays the base class creates,
        ''' such as the result of Select, are DocItemTaskRow arrays and can be cast to the typed
        ''' array type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocItemTaskRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so the untyped RowChanged event fires before the typed
        ''' DocItemTaskRowChanged one. Checking the event's backing field skips building a
        ''' DocItemTaskRowChangeEvent when no handler is attached. e.Action is passed through
        ''' unchanged, so handlers see Add, Change, Commit and the rest as the base reported them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocItemTaskRowChangedEvent) Is Nothing) Then
                RaiseEvent DocItemTaskRowChanged(Me, New DocItemTaskRowChangeEvent(CType(e.Row,DocItemTaskRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same relay as OnRowChanged for the changing phase, which the base raises before the
        ''' change takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocItemTaskRowChangingEvent) Is Nothing) Then
                RaiseEvent DocItemTaskRowChanging(Me, New DocItemTaskRowChangeEvent(CType(e.Row,DocItemTaskRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Relay for the deleted phase. After DataRow.Delete the row is already in the Deleted
        ''' state when handlers run, so reading its fields without DataRowVersion.Original raises
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocItemTaskRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocItemTaskRowDeleted(Me, New DocItemTaskRowChangeEvent(CType(e.Row,DocItemTaskRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers of DocItemTaskRowDeleting can still
        ''' read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocItemTaskRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocItemTaskRowDeleting(Me, New DocItemTaskRowChangeEvent(CType(e.Row,DocItemTaskRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it in the
        ''' Deleted state, so a later data adapter update sends no delete for it. DataRow.Delete is
        ''' the call that leaves a Deleted row for an update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocItemTaskRow(ByVal row As DocItemTaskRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Acts as the XML schema provider: XmlSerializer passes in the schema set being written
        ''' and uses the returned complex type for this table. The type is a sequence of any
        ''' elements from the XSD namespace (an inline schema, zero or more) followed by one
        ''' required element from the diffgram namespace. It also carries fixed namespace and
        ''' tableTypeName attributes. The dataset schema itself is added to xs unless the byte
        ''' comparison below finds a matching schema already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh PMData is created only to read its Namespace and its serializable schema; no
            ' data is loaded into it.
            Dim ds As PMData = New PMData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses maxOccurs unbounded.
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
            attribute2.FixedValue = "DocItemTaskDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing for the dataset's target namespace, the scan is skipped and
            ' the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate schema from the
                    ' same namespace is written into s2 for comparison.
                    dsSchema.Write(s1)
                    ' xs.Schemas returns every schema in the set with that target namespace, and
                    ' each is tried in turn until one matches.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears s2 so the previous candidate's bytes don't linger.
                        ' Lengths are then compared first as a cheap filter: a 5,000-byte s1
                        ' against a 4,980-byte candidate is rejected without reading a byte.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first unequal byte pair
                            ' or when s1 is exhausted. The loop body is empty because ReadByte
                            ' does the advancing.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs both when the method returns from inside the loop and when it falls
                    ' through, so both streams are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no candidate matched. After this,
            ' later calls find the namespace through Contains and take the comparison path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DocRouteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds an empty DocRoute table. TableName is set first, then BeginInit and EndInit
        ''' bracket InitClass so the column and constraint setup runs as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocRoute"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Makes a typed table that takes over some of an untyped table's settings but none of its
        ''' columns or rows. table.DataSet must not be Nothing, since each comparison below reads
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's, so a table that merely inherits them keeps inheriting. For example, with
            ' both locales en-US, Locale is left unset here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, not as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied with no comparison against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization path: the base constructor restores the table from info, and InitVars is
        ''' called rather than InitClass, so no columns are created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property from here to the end returns the stored DataColumn object as is,
        ''' with no lookup by name. The object can index a DataRow directly instead of going through
        ''' a column-name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocMasterKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocMasterKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GroupNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteVia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDocEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDocEdit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SendAlertsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSendAlerts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReplyToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReplyTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResponseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResponseCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponseCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkflowScriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkflowScript
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlertedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlerted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ViewedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViewed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DownloadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteeProxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteeProxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuppressNotifyUntilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuppressNotifyUntil
            End Get
        End Property
        
    End Class
    
End Class
