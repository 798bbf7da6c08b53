' Defines a typed data set in which each table class wraps a System.Data.DataTable with typed
' columns, typed rows and typed change events. For the DocInstruction table, InitClass creates the
' columns in a fixed order. AddDocInstructionRow fills a new row's ItemArray in that same order,
' and FindByDocAttributeKey relies on the primary key that InitClass declares. Clone and
' deserialization rebind the cached column fields through InitVars, and the row-change overrides
' forward the base DataTable events to typed events. GetTypedTableSchema describes a table to XML
' serialization and registers the data set's schema in the caller's schema set, skipping the add
' if an identical schema is already present. DocComplianceDataTable builds itself in its
' constructors and exposes its columns through read-only properties backed by cached fields.
Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocInstructionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, which includes rows marked Deleted until
                ' AcceptChanges removes them, so this can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocInstructionRow
            Get
                ' An index outside 0 to Count-1 throws from Rows. The cast holds because
                ' NewRowFromBuilder makes every row of this table a DocInstructionRow.
                Return CType(Me.Rows(index),DocInstructionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, after the base DataTable
        ''' has run its own handling, and only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocInstructionRowChanging As DocInstructionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocInstructionRowChanged As DocInstructionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocInstructionRowDeleting As DocInstructionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocInstructionRowDeleted As DocInstructionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocInstructionRow(ByVal row As DocInstructionRow)
            ' The row must be detached and created by this table, for example through
            ' NewDocInstructionRow. The unique and non-null rules set in InitClass are checked
            ' here, and a violation throws before the row joins the table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocInstructionRow( _
                    ByVal DocAttributeKey As System.Guid,  _
                    ByVal parentDocMasterDetailRowByDocMasterDetailDocInstruction As DocMasterDetailRow,  _
                    ByVal AttrType As String,  _
                    ByVal AttrValue As String,  _
                    ByVal Paragraph As String,  _
                    ByVal Specification As String,  _
                    ByVal Amount As Decimal,  _
                    ByVal Quantity As Decimal,  _
                    ByVal Value As Decimal,  _
                    ByVal Description As String,  _
                    ByVal Note As String,  _
                    ByVal Recorded As Date,  _
                    ByVal Reviewed As Date,  _
                    ByVal UpdateTS() As Byte) As DocInstructionRow
            ' NewRow returns a detached row of this table's row type, with defaults applied, so
            ' the cast succeeds and nothing is visible in Rows yet.
            Dim rowDocInstructionRow As DocInstructionRow = CType(Me.NewRow,DocInstructionRow)
            ' Array positions must match the column order built in InitClass. Slot 1 is
            ' AttrOwnerKey, which is left as Nothing here because its value comes from the parent
            ' row rather than from an argument. UpdateTS fills the last slot.
            Dim columnValuesArray() As Object = New Object() {DocAttributeKey, Nothing, AttrType, AttrValue, Paragraph, Specification, Amount, Quantity, Value, Description, Note, Recorded, Reviewed, UpdateTS}
            ' With a parent, its first column value becomes AttrOwnerKey. Without one, slot 1
            ' stays Nothing, which leaves the column at its default. Because AttrOwnerKey
            ' disallows nulls, Rows.Add then rejects the row.
            If (Not (parentDocMasterDetailRowByDocMasterDetailDocInstruction) Is Nothing) Then
                columnValuesArray(1) = parentDocMasterDetailRowByDocMasterDetailDocInstruction(0)
            End If
            ' Assigning the whole ItemArray sets every column in one step, so the row is complete
            ' before it is added and the constraints are checked only once.
            rowDocInstructionRow.ItemArray = columnValuesArray
            ' This is the point where the unique key on DocAttributeKey and the non-null rules are
            ' enforced. A duplicate key or a missing required value throws here, and the row is
            ' not returned.
            Me.Rows.Add(rowDocInstructionRow)
            Return rowDocInstructionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocAttributeKey(ByVal DocAttributeKey As System.Guid) As DocInstructionRow
            ' Rows.Find searches by primary key, which InitClass sets to DocAttributeKey alone, so
            ' the array holds exactly one value. It returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {DocAttributeKey}),DocInstructionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as plain DataRow objects, which lets For Each run directly over the
            ' table. Callers cast each item to DocInstructionRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema, into the instance that CreateInstance
            ' supplies.
            Dim cln As DocInstructionDataTable = CType(MyBase.Clone,DocInstructionDataTable)
            ' The clone's column fields would otherwise not refer to the columns the clone
            ' actually holds. InitVars looks each one up again by name, so the typed accessors
            ' work on the copy.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone produce this typed table instead of a plain
            ' DataTable.
            Return New DocInstructionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each field to an existing column by name. This must run after the columns are
            ' in place, as in Clone and deserialization. A name that is not found leaves its field
            ' as Nothing.
            Me.columnDocAttributeKey = MyBase.Columns("DocAttributeKey")
            Me.columnAttrOwnerKey = MyBase.Columns("AttrOwnerKey")
            Me.columnAttrType = MyBase.Columns("AttrType")
            Me.columnAttrValue = MyBase.Columns("AttrValue")
            Me.columnParagraph = MyBase.Columns("Paragraph")
            Me.columnSpecification = MyBase.Columns("Specification")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnRecorded = MyBase.Columns("Recorded")
            Me.columnReviewed = MyBase.Columns("Reviewed")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Creating and adding the columns in this order fixes their ItemArray positions.
            ' Reordering these lines would break the value array in AddDocInstructionRow.
            Me.columnDocAttributeKey = New Global.System.Data.DataColumn("DocAttributeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocAttributeKey)
            Me.columnAttrOwnerKey = New Global.System.Data.DataColumn("AttrOwnerKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttrOwnerKey)
            Me.columnAttrType = New Global.System.Data.DataColumn("AttrType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttrType)
            Me.columnAttrValue = New Global.System.Data.DataColumn("AttrValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttrValue)
            Me.columnParagraph = New Global.System.Data.DataColumn("Paragraph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParagraph)
            Me.columnSpecification = New Global.System.Data.DataColumn("Specification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecification)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnRecorded = New Global.System.Data.DataColumn("Recorded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecorded)
            Me.columnReviewed = New Global.System.Data.DataColumn("Reviewed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReviewed)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The final True makes this constraint the table's primary key on DocAttributeKey.
            ' FindByDocAttributeKey needs that key to search.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey44", New Global.System.Data.DataColumn() {Me.columnDocAttributeKey}, true))
            ' The non-null flags apply to DocAttributeKey, AttrOwnerKey, AttrType, AttrValue and
            ' Recorded. Adding or editing a row that leaves any of these empty throws.
            Me.columnDocAttributeKey.AllowDBNull = false
            Me.columnDocAttributeKey.Unique = true
            Me.columnAttrOwnerKey.AllowDBNull = false
            Me.columnAttrType.AllowDBNull = false
            Me.columnAttrValue.AllowDBNull = false
            Me.columnRecorded.AllowDBNull = false
            Me.columnReviewed.Caption = "Reviewed"
            ' With UpdateTS read-only, code cannot change it through the row once the row is part
            ' of the table. The value only arrives with the row or through loading.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocInstructionRow() As DocInstructionRow
            ' The row is detached and takes the column defaults. It becomes part of the table only
            ' when passed to AddDocInstructionRow.
            Return CType(Me.NewRow,DocInstructionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which ensures every row the table creates has the typed
            ' row class that the casts elsewhere depend on.
            Return New DocInstructionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to base DataTable code that creates or checks rows by
            ' type.
            Return GetType(DocInstructionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is then raised only if the backing
            ' event field holds a handler, which avoids building the event argument when nobody
            ' listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.DocInstructionRowChangedEvent) Is Nothing) Then
                RaiseEvent DocInstructionRowChanged(Me, New DocInstructionRowChangeEvent(CType(e.Row,DocInstructionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers of the typed changing event run before the change is committed, so an
            ' exception thrown there stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.DocInstructionRowChangingEvent) Is Nothing) Then
                RaiseEvent DocInstructionRowChanging(Me, New DocInstructionRowChangeEvent(CType(e.Row,DocInstructionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After a delete the row stays in Rows with state Deleted, and handlers can still see
            ' it through the event argument.
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocInstructionRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocInstructionRowDeleted(Me, New DocInstructionRowChangeEvent(CType(e.Row,DocInstructionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The deleting notification reaches handlers while the row still holds its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocInstructionRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocInstructionRowDeleting(Me, New DocInstructionRowChangeEvent(CType(e.Row,DocInstructionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocInstructionRow(ByVal row As DocInstructionRow)
            ' Rows.Remove deletes the row and takes it out of the collection immediately, rather
            ' than marking it Deleted. No deletion is then left for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is an open sequence of wildcard elements, plus
            ' two fixed attributes that name the data set namespace and this table class. XML
            ' serialization uses that description for the table.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PMData = New PMData()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace with
            ' lax validation, so embedded schema content can appear inline.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' is where DataTable serialization writes the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value comes from a fresh PMData instance, so it always matches the
            ' namespace that the data set class declares.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocInstructionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole data set is registered once in xs. It is added at the end
            ' only when no identical schema already shares its target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' The two streams hold serialized schema bytes so that schemas can be compared by
                ' content. Two distinct schema objects with the same text then count as equal.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so a longer earlier
                        ' schema leaves no trailing bytes to corrupt the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, so the byte loop runs only
                        ' when the lengths are equal. For example, two 4096-byte schemas are
                        ' compared, while a 4100-byte one is skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test advances both streams by one byte. The loop stops at the
                            ' end of s1 or just after the first differing byte, so Position
                            ' reaches Length only when every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already present, so adding it again is
                                ' skipped. The type is returned at once, and the Finally block
                                ' still closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams close even when the method returns from inside the loop or when
                    ' writing a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The schema is added only when no byte-identical schema was found under the same
            ' target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DocComplianceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns so that the schema built next belongs to
            ' the DocCompliance table.
            MyBase.New
            Me.TableName = "DocCompliance"
            ' BeginInit and EndInit surround the column and constraint setup in InitClass, so the
            ' table finishes its initialization only after the schema is complete.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used to wrap an existing untyped table. The table must belong to a data set, because
            ' the checks below read table.DataSet and would fail on Nothing.
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only when the source table overrides its data set. Otherwise
            ' they stay unset here, and this table inherits them from the data set it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. A table at "fr-FR" inside a data set at
            ' "en-US" keeps "fr-FR", while a matching pair copies nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then rebinds the cached column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComplianceItemKeyColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns a cached field that InitClass or InitVars fills.
                ' The field is Nothing if those have not run, and the result is meant for building
                ' expressions, filters and bindings by column.
                Return Me.columnComplianceItemKey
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
        Public ReadOnly Property ComplianceTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceTypeKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastReleasedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastReleasedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotificationDocKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificationDocKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CarrierColumn() As Global.System.Data.DataColumn
            Get
                ' Like the others, this returns the column object itself, so a change to its
                ' properties affects the table's schema.
                Return Me.columnCarrier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CertificateReqdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificateReqd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlertsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlerts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeadDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeadDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                ' This Amount column belongs to DocCompliance and is a separate column from the
                ' Amount column of DocInstruction, even though the names match.
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EffectiveColumn() As Global.System.Data.DataColumn
            Get
                ' The Effective, Expiration, RequiredBy and Released accessors follow the same
                ' cached-field pattern. Reading them never queries the column collection by name.
                Return Me.columnEffective
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpirationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequiredByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequiredBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReleasedColumn() As Global.System.Data.DataColumn
            Get
                ' This is the last accessor in the class. Its field is bound in the same way as
                ' the others, by InitClass on construction or by InitVars after deserialization.
                Return Me.columnReleased
            End Get
        End Property
        
    End Class
    
End Class
