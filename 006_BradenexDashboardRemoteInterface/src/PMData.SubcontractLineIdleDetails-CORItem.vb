' Defines the XML schema hook for the SubcontractLineIdleDetails table and the full typed CORItem
' table of the PMData DataSet. CORItemDataTable holds sixteen typed columns, created by InitClass
' when the table is built fresh and looked up again by name through InitVars after deserialization
' or cloning. Rows enter through NewCORItemRow and AddCORItemRow and are read back through the
' indexer. The OnRow overrides pass each change to the base DataTable first and then raise
' matching typed events. GetTypedTableSchema describes a table for XML serialization and adds the
' DataSet schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class SubcontractLineIdleDetailsDataTable
        Inherits DataTable
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table, and makes sure the
        ''' PMData schema is present in xs. The type is a sequence of any XML Schema elements
        ''' followed by one diffgram element, with two fixed attributes. Whether or not xs already
        ''' held the schema, the same newly built type object is returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The type and the sequence are filled in separately and joined through type.Particle
            ' before either return path.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh PMData is created only to read its Namespace and its serializable schema;
            ' none of its tables or rows are used.
            Dim ds As PMData = New PMData
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear any
            ' number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part is required, and MaxOccurs is left at its default, so exactly one
            ' diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed value ties the namespace attribute to the DataSet's own Namespace, so a
            ' reader can match the table to the right DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName tells a reader which typed table class to use for the data.
            attribute2.FixedValue = "SubcontractLineIdleDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is fetched once; it is written out for comparison and also added
            ' to xs if no identical copy is found.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are only compared when xs already has an entry for the same target
            ' namespace; otherwise the code goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two memory streams hold serialized schema bytes: s1 for the DataSet's schema and
                ' s2 for each candidate already in xs.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The reference schema is serialized once, outside the loop, because it does
                    ' not change between candidates.
                    dsSchema.Write(s1)
                    ' Only the schemas registered under the same target namespace are checked; a
                    ' set can hold several for one namespace.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate out of the current comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first, so candidates that differ in size are
                        ' skipped without comparing bytes.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound after writing, because writing leaves each
                            ' position at the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances while bytes match, stopping at the first difference or at
                            ' the end of s1. Because the lengths are equal, both streams run out
                            ' at the same point.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full match reaches the end of s1. For example, two 500-byte
                            ' schemas that differ at byte 120 stop there, and the loop moves on to
                            ' the next candidate.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, so an identical schema is not
                                ' registered twice in the set.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return on a match and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or none of them matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CORItemDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches its DataColumn so the typed properties avoid a lookup by name.
        ''' InitClass sets the fields when the table is built, and InitVars sets them again from the
        ''' existing Columns after deserialization or Clone.
        ''' </summary>
        Private columnDocMasterKey As DataColumn
        
        Private columnDocNo As DataColumn
        
        Private columnItemNumber As DataColumn
        
        Private columnDocItemKey As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnRequestedBy As DataColumn
        
        Private columnSubmitted As DataColumn
        
        Private columnItemStatus As DataColumn
        
        Private columnReviewed As DataColumn
        
        Private columnBillable As DataColumn
        
        Private columnRevenueAmount As DataColumn
        
        Private columnTotalExpenseAmount As DataColumn
        
        Private columnTotalMarkupAmount As DataColumn
        
        Private columnIsClosed As DataColumn
        
        Private columnOriginalEstimate As DataColumn
        
        Private columnOriginalQuote As DataColumn
        
        ''' <summary>
        ''' Creates an empty CORItem table with all sixteen columns, and runs column setup between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CORItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table, without columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where the source differs from its
        ''' own DataSet, so otherwise they follow whatever DataSet this table joins. The source must
        ''' belong to a DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names from ToString, not by object identity.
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
        
        ''' <summary>
        ''' The base constructor rebuilds the columns from serialized data, and InitVars then points
        ''' the typed fields at those rebuilt columns; without that call every column property would
        ''' return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column properties, returns the cached field set by InitClass or InitVars,
        ''' so callers can read column metadata or index rows without a name lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocMasterKeyColumn() As DataColumn
            Get
                Return Me.columnDocMasterKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocNoColumn() As DataColumn
            Get
                Return Me.columnDocNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemNumberColumn() As DataColumn
            Get
                Return Me.columnItemNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocItemKeyColumn() As DataColumn
            Get
                Return Me.columnDocItemKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequestedByColumn() As DataColumn
            Get
                Return Me.columnRequestedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittedColumn() As DataColumn
            Get
                Return Me.columnSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemStatusColumn() As DataColumn
            Get
                Return Me.columnItemStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReviewedColumn() As DataColumn
            Get
                Return Me.columnReviewed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillableColumn() As DataColumn
            Get
                Return Me.columnBillable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevenueAmountColumn() As DataColumn
            Get
                Return Me.columnRevenueAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalExpenseAmountColumn() As DataColumn
            Get
                Return Me.columnTotalExpenseAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalMarkupAmountColumn() As DataColumn
            Get
                Return Me.columnTotalMarkupAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsClosedColumn() As DataColumn
            Get
                Return Me.columnIsClosed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalEstimateColumn() As DataColumn
            Get
                Return Me.columnOriginalEstimate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalQuoteColumn() As DataColumn
            Get
                Return Me.columnOriginalQuote
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked deleted until their changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to CORItemRow; the cast holds because
        ''' NewRowFromBuilder creates every row of this table as that type. An index outside the
        ''' collection throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CORItemRow
            Get
                Return CType(Me.Rows(index),CORItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the matching
        ''' base DataTable event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CORItemRowChanging As CORItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CORItemRowChanged As CORItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CORItemRowDeleting As CORItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CORItemRowDeleted As CORItemRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewCORItemRow. A row that already belongs to this or another table is
        ''' rejected by Rows.Add, and the typed RowChanging and RowChanged events fire with the Add
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCORItemRow(ByVal row As CORItemRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call and returns it. The parameters are all value
        ''' types or strings, so this overload cannot store DBNull in the Guid, date, Boolean or
        ''' decimal columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCORItemRow( _
                    ByVal DocMasterKey As System.Guid,  _
                    ByVal DocNo As String,  _
                    ByVal ItemNumber As String,  _
                    ByVal DocItemKey As System.Guid,  _
                    ByVal Description As String,  _
                    ByVal RequestedBy As System.Guid,  _
                    ByVal Submitted As Date,  _
                    ByVal ItemStatus As String,  _
                    ByVal Reviewed As Date,  _
                    ByVal Billable As Boolean,  _
                    ByVal RevenueAmount As Decimal,  _
                    ByVal TotalExpenseAmount As Decimal,  _
                    ByVal TotalMarkupAmount As Decimal,  _
                    ByVal IsClosed As Boolean,  _
                    ByVal OriginalEstimate As Decimal,  _
                    ByVal OriginalQuote As Decimal) As CORItemRow
            Dim rowCORItemRow As CORItemRow = CType(Me.NewRow,CORItemRow)
            ' Values must follow the column order set in InitClass, because ItemArray assigns by
            ' position. For example, the seventh value, Submitted, lands in column index 6, which
            ' is the Submitted DateTime column.
            Dim columnValuesArray() As Object = New Object() {DocMasterKey, DocNo, ItemNumber, DocItemKey, Description, RequestedBy, Submitted, ItemStatus, Reviewed, Billable, RevenueAmount, TotalExpenseAmount, TotalMarkupAmount, IsClosed, OriginalEstimate, OriginalQuote}
            ' The values are set while the row is still detached, which is what allows the
            ' read-only columns such as RevenueAmount to receive values at all.
            rowCORItemRow.ItemArray = columnValuesArray
            ' Adding the row runs the column constraints, so the non-null DocMasterKey, DocItemKey
            ' and Billable columns are checked here.
            Me.Rows.Add(rowCORItemRow)
            Return rowCORItemRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so items come back as DataRow and must be cast to CORItemRow by the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance from CreateInstance, and InitVars then
        ''' points the typed fields at the clone's own columns by name, so its properties do not
        ''' return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As CORItemDataTable = CType(MyBase.Clone,CORItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a new table of this kind, which keeps the CType
        ''' in Clone valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New CORItemDataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by its exact name; a name missing from Columns leaves that field
        ''' Nothing. A column renamed in InitClass must be renamed here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnDocNo = MyBase.Columns("DocNo")
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnDocItemKey = MyBase.Columns("DocItemKey")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnRequestedBy = MyBase.Columns("RequestedBy")
            Me.columnSubmitted = MyBase.Columns("Submitted")
            Me.columnItemStatus = MyBase.Columns("ItemStatus")
            Me.columnReviewed = MyBase.Columns("Reviewed")
            Me.columnBillable = MyBase.Columns("Billable")
            Me.columnRevenueAmount = MyBase.Columns("RevenueAmount")
            Me.columnTotalExpenseAmount = MyBase.Columns("TotalExpenseAmount")
            Me.columnTotalMarkupAmount = MyBase.Columns("TotalMarkupAmount")
            Me.columnIsClosed = MyBase.Columns("IsClosed")
            Me.columnOriginalEstimate = MyBase.Columns("OriginalEstimate")
            Me.columnOriginalQuote = MyBase.Columns("OriginalQuote")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes each column's position, which the ItemArray in
        ''' AddCORItemRow depends on. Element mapping writes each value as a child element in XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocMasterKey = New DataColumn("DocMasterKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnDocNo = New DataColumn("DocNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNo)
            Me.columnItemNumber = New DataColumn("ItemNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnDocItemKey = New DataColumn("DocItemKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocItemKey)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnRequestedBy = New DataColumn("RequestedBy", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestedBy)
            Me.columnSubmitted = New DataColumn("Submitted", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitted)
            Me.columnItemStatus = New DataColumn("ItemStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemStatus)
            Me.columnReviewed = New DataColumn("Reviewed", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReviewed)
            Me.columnBillable = New DataColumn("Billable", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillable)
            Me.columnRevenueAmount = New DataColumn("RevenueAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevenueAmount)
            Me.columnTotalExpenseAmount = New DataColumn("TotalExpenseAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalExpenseAmount)
            Me.columnTotalMarkupAmount = New DataColumn("TotalMarkupAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMarkupAmount)
            Me.columnIsClosed = New DataColumn("IsClosed", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsClosed)
            Me.columnOriginalEstimate = New DataColumn("OriginalEstimate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalEstimate)
            Me.columnOriginalQuote = New DataColumn("OriginalQuote", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalQuote)
            ' DocMasterKey, DocItemKey and Billable reject DBNull, so a row without values for all
            ' three fails when it is added to the table.
            Me.columnDocMasterKey.AllowDBNull = false
            Me.columnDocItemKey.AllowDBNull = false
            ' Description and the six amount and status columns after it are read-only. They can
            ' be filled while a row is detached, but changing them once the row is in the table
            ' throws.
            Me.columnDescription.ReadOnly = true
            Me.columnBillable.AllowDBNull = false
            Me.columnRevenueAmount.ReadOnly = true
            Me.columnTotalExpenseAmount.ReadOnly = true
            Me.columnTotalMarkupAmount.ReadOnly = true
            Me.columnIsClosed.ReadOnly = true
            Me.columnOriginalEstimate.ReadOnly = true
            Me.columnOriginalQuote.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns; it joins the table only through
        ''' AddCORItemRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCORItemRow() As CORItemRow
            Return CType(Me.NewRow,CORItemRow)
        End Function
        
        ''' <summary>
        ''' Makes every row created for this table a CORItemRow, which the casts in Item,
        ''' NewCORItemRow, AddCORItemRow and the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CORItemRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports CORItemRow as the row type, so the base class knows which row class the table
        ''' uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CORItemRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so plain RowChanged subscribers are notified before typed
        ''' ones. The typed event is raised only when it has handlers, checked through its backing
        ''' field, and the row is cast to CORItemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CORItemRowChangedEvent) Is Nothing) Then
                RaiseEvent CORItemRowChanged(Me, New CORItemRowChangeEvent(CType(e.Row,CORItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs during a change before it is committed, so an exception thrown by a
        ''' CORItemRowChanging handler stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CORItemRowChangingEvent) Is Nothing) Then
                RaiseEvent CORItemRowChanging(Me, New CORItemRowChangeEvent(CType(e.Row,CORItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted; the row is still passed through, but its current values
        ''' cannot be read once it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CORItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent CORItemRowDeleted(Me, New CORItemRowChangeEvent(CType(e.Row,CORItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete completes, so handlers can still read the row's current values
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CORItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent CORItemRowDeleting(Me, New CORItemRowChangeEvent(CType(e.Row,CORItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once, like Delete followed by AcceptChanges, so no
        ''' deleted row is kept for a later database update; use the row's Delete when that removal
        ''' must be saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCORItemRow(ByVal row As CORItemRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
