' Defines the in-memory schema and typed access for two tables of the LVData data set:
' ComplianceMapInfo, which keys a MapInfo string by a Guid taken from a parent compliance-type
' row, and UIPart, which holds one row per part name with display text, three Boolean flags and a
' binary UpdateTS value. Each table builds its columns and primary-key constraint in InitClass,
' and InitVars rebinds the column fields by name whenever the columns come from elsewhere, as
' after Clone or deserialization. Rows are created through the base NewRow, which calls
' NewRowFromBuilder so each row is of the typed row class, and the Add methods fill them by column
' position. Row events from the base table are raised again as typed events. GetTypedTableSchema
' supplies the XML schema for a table serialized on its own, and adds the data set's schema to the
' caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ComplianceMapInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the value array in column order (ComplianceTypeKey, then MapInfo) and assigns it
        ''' through ItemArray, so it depends on InitClass adding the columns in that order. The key
        ''' is copied from column 0 of the parent row: for a parent whose first column holds Guid G
        ''' and a MapInfo of "m", the new row is {G, "m"}. With no parent the key stays Nothing, and
        ''' because ComplianceTypeKey disallows nulls, Rows.Add throws; a key already in the table
        ''' fails the unique constraint in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddComplianceMapInfoRow(ByVal parentComplianceTypeListRowByComplianceTypeMapInfo As ComplianceTypeListRow, ByVal MapInfo As String) As ComplianceMapInfoRow
            Dim rowComplianceMapInfoRow As ComplianceMapInfoRow = CType(Me.NewRow,ComplianceMapInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MapInfo}
            If (Not (parentComplianceTypeListRowByComplianceTypeMapInfo) Is Nothing) Then
                columnValuesArray(0) = parentComplianceTypeListRowByComplianceTypeMapInfo(0)
            End If
            rowComplianceMapInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComplianceMapInfoRow)
            Return rowComplianceMapInfoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works here only because InitClass makes ComplianceTypeKey the primary key; it
        ''' returns Nothing when no row has the given key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByComplianceTypeKey(ByVal ComplianceTypeKey As System.Guid) As ComplianceMapInfoRow
            Return CType(Me.Rows.Find(New Object() {ComplianceTypeKey}),ComplianceMapInfoRow)
        End Function
        
        ''' <summary>
        ''' Hands out the untyped Rows enumerator so For Each can run over the table directly; items
        ''' come back typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a fresh instance made by CreateInstance, and
        ''' InitVars then points the column fields at the clone's own columns by name, so the copy's
        ''' typed accessors don't refer to this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComplianceMapInfoDataTable = CType(MyBase.Clone,ComplianceMapInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce this typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComplianceMapInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name; a name missing from the collection leaves its field
        ''' Nothing, so renaming a column in InitClass needs the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnComplianceTypeKey = MyBase.Columns("ComplianceTypeKey")
            Me.columnMapInfo = MyBase.Columns("MapInfo")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add here is the ItemArray order used by AddComplianceMapInfoRow.
        ''' The True argument of the UniqueConstraint makes ComplianceTypeKey the primary key that
        ''' FindByComplianceTypeKey relies on; MapInfo is required and marked read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnComplianceTypeKey = New Global.System.Data.DataColumn("ComplianceTypeKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceTypeKey)
            Me.columnMapInfo = New Global.System.Data.DataColumn("MapInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapInfo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnComplianceTypeKey}, true))
            Me.columnComplianceTypeKey.AllowDBNull = false
            Me.columnComplianceTypeKey.Unique = true
            Me.columnMapInfo.AllowDBNull = false
            Me.columnMapInfo.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row carrying the table's schema; it joins the table only when
        ''' passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewComplianceMapInfoRow() As ComplianceMapInfoRow
            Return CType(Me.NewRow,ComplianceMapInfoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow for every row this table creates, which is why the casts to
        ''' ComplianceMapInfoRow elsewhere in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComplianceMapInfoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type the table holds, matching what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComplianceMapInfoRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, so plain RowChanged subscribers see the change before typed
        ''' ones; the typed event is raised only when a handler is attached, and it wraps e.Row cast
        ''' to ComplianceMapInfoRow with the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ComplianceMapInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent ComplianceMapInfoRowChanged(Me, New ComplianceMapInfoRowChangeEvent(CType(e.Row,ComplianceMapInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied, so a typed handler that throws stops the change from
        ''' taking effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ComplianceMapInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent ComplianceMapInfoRowChanging(Me, New ComplianceMapInfoRowChangeEvent(CType(e.Row,ComplianceMapInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when the row's current values can no longer be read from a
        ''' handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ComplianceMapInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ComplianceMapInfoRowDeleted(Me, New ComplianceMapInfoRowChangeEvent(CType(e.Row,ComplianceMapInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ComplianceMapInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ComplianceMapInfoRowDeleting(Me, New ComplianceMapInfoRowChangeEvent(CType(e.Row,ComplianceMapInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted
        ''' as Delete would, so GetChanges will not report it afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveComplianceMapInfoRow(ByVal row As ComplianceMapInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a complex type whose content is any element from the XML Schema namespace (zero
        ''' or more, for an inline schema) followed by at least one element from the diffgram
        ''' namespace, both validated laxly, with fixed attributes naming the data set's namespace
        ''' and this table type. As a side effect it adds the whole LVData schema to xs, unless a
        ''' schema with the same target namespace and a byte-identical serialized form is already
        ''' there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway LVData instance supplies both the namespace value and the serializable
            ' schema.
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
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
            attribute2.FixedValue = "ComplianceMapInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds a schema for this target
            ' namespace; otherwise control falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Our schema is written once into s1; each candidate is then written into s2
                    ' after SetLength(0) clears the previous candidate's bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths can't be identical, so only equal-length
                        ' candidates are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance while their bytes match, so s1 reaches its end
                            ' only when every byte matched. For two 10-byte schemas that differ at
                            ' the fourth byte, the loop stops with s1.Position at 4, not 10, and
                            ' the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without adding another copy.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early Return inside the loop,
                    ' so both streams get closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UIPartDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are assigned by InitClass for a new table and rebound by InitVars after
        ''' Clone or deserialization; the typed column properties return them.
        ''' </summary>
        Private columnPartName As Global.System.Data.DataColumn
        
        Private columnFilterParam As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnGetAPI As Global.System.Data.DataColumn
        
        Private columnPartType As Global.System.Data.DataColumn
        
        Private columnViaUI As Global.System.Data.DataColumn
        
        Private columnwxbUI As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name and builds columns and constraints; BeginInit and EndInit bracket
        ''' InitClass so the schema is set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UIPart"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, without its columns or rows. The
        ''' table passed in must belong to a data set, since its settings are compared with
        ''' table.DataSet's. CaseSensitive, Locale and Namespace are copied only where they differ
        ''' from the data set's, so otherwise this table keeps inheriting them. InitClass is not
        ''' run, so the column fields stay Nothing until InitVars is called.
        ''' </summary>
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
        
        ''' <summary>
        ''' For deserialization, the base constructor restores columns and rows from info, and
        ''' InitVars then binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilterParamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterParam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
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
        Public ReadOnly Property GetAPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGetAPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ViaUIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViaUI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wxbUIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwxbUI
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
        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count; Browsable(False) keeps it out of designer property grids.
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
        ''' Casts the row at a zero-based index; an index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UIPartRow
            Get
                Return CType(Me.Rows(index),UIPartRow)
            End Get
        End Property
        
        ''' <summary>
        ''' UIPartRowChanging and UIPartRowChanged are raised from the overrides at the end of this
        ''' class, each wrapping the affected row as a UIPartRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIPartRowChanging As UIPartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIPartRowChanged As UIPartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIPartRowDeleting As UIPartRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIPartRowDeleted As UIPartRowChangeEventHandler
        
        ''' <summary>
        ''' Takes a row made by NewUIPartRow; a row that already belongs to a table, or one that
        ''' breaks the PartName key or a null rule, makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUIPartRow(ByVal row As UIPartRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position in the column order of InitClass, so the parameter order
        ''' must match it. Strings longer than a column's MaxLength are refused (PartName 64,
        ''' FilterParam 16, DisplayName 96, Description 250 characters): a 20-character FilterParam,
        ''' for example, throws ArgumentException. A PartName already in the table violates the
        ''' primary key, and Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUIPartRow(ByVal PartName As String, ByVal FilterParam As String, ByVal DisplayName As String, ByVal Description As String, ByVal GetAPI As String, ByVal PartType As String, ByVal ViaUI As Boolean, ByVal wxbUI As Boolean, ByVal Active As Boolean, ByVal UpdateTS() As Byte) As UIPartRow
            Dim rowUIPartRow As UIPartRow = CType(Me.NewRow,UIPartRow)
            Dim columnValuesArray() As Object = New Object() {PartName, FilterParam, DisplayName, Description, GetAPI, PartType, ViaUI, wxbUI, Active, UpdateTS}
            rowUIPartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUIPartRow)
            Return rowUIPartRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup on PartName through Rows.Find, returning Nothing when there is no
        ''' match; matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPartName(ByVal PartName As String) As UIPartRow
            Return CType(Me.Rows.Find(New Object() {PartName}),UIPartRow)
        End Function
        
        ''' <summary>
        ''' Exposes the untyped Rows enumerator so For Each can run over the table; items come back
        ''' typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' As with the other table, InitVars rebinds the column fields to the clone's own columns
        ''' after the base copies the schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UIPartDataTable = CType(MyBase.Clone,UIPartDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce a UIPartDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UIPartDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name and leaves a field Nothing if its column is absent, so a
        ''' rename in InitClass needs the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPartName = MyBase.Columns("PartName")
            Me.columnFilterParam = MyBase.Columns("FilterParam")
            Me.columnDisplayName = MyBase.Columns("DisplayName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnGetAPI = MyBase.Columns("GetAPI")
            Me.columnPartType = MyBase.Columns("PartType")
            Me.columnViaUI = MyBase.Columns("ViaUI")
            Me.columnwxbUI = MyBase.Columns("wxbUI")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        ''' <summary>
        ''' PartName is the primary key (the True argument of the UniqueConstraint), required and at
        ''' most 64 characters. FilterParam, DisplayName and Description are required strings with
        ''' length limits, the three Boolean flags are required, and GetAPI and PartType may be
        ''' null. UpdateTS is a read-only byte array that may also be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPartName = New Global.System.Data.DataColumn("PartName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartName)
            Me.columnFilterParam = New Global.System.Data.DataColumn("FilterParam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterParam)
            Me.columnDisplayName = New Global.System.Data.DataColumn("DisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnGetAPI = New Global.System.Data.DataColumn("GetAPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGetAPI)
            Me.columnPartType = New Global.System.Data.DataColumn("PartType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartType)
            Me.columnViaUI = New Global.System.Data.DataColumn("ViaUI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViaUI)
            Me.columnwxbUI = New Global.System.Data.DataColumn("wxbUI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwxbUI)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPartName}, true))
            Me.columnPartName.AllowDBNull = false
            Me.columnPartName.Unique = true
            Me.columnPartName.MaxLength = 64
            Me.columnFilterParam.AllowDBNull = false
            Me.columnFilterParam.MaxLength = 16
            Me.columnDisplayName.AllowDBNull = false
            Me.columnDisplayName.MaxLength = 96
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 250
            Me.columnViaUI.AllowDBNull = false
            Me.columnwxbUI.AllowDBNull = false
            Me.columnwxbUI.Caption = "ViaUI"
            Me.columnActive.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached UIPartRow with this table's schema; it joins the table only when
        ''' passed to AddUIPartRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUIPartRow() As UIPartRow
            Return CType(Me.NewRow,UIPartRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow for every row this table creates, which is why the casts to
        ''' UIPartRow succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UIPartRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type the table holds, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UIPartRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first; the typed UIPartRowChanged event then fires only when
        ''' subscribed, wrapping e.Row cast to UIPartRow with the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UIPartRowChangedEvent) Is Nothing) Then
                RaiseEvent UIPartRowChanged(Me, New UIPartRowChangeEvent(CType(e.Row,UIPartRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied; an exception thrown by a handler propagates out of
        ''' the edit, and the change does not take effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UIPartRowChangingEvent) Is Nothing) Then
                RaiseEvent UIPartRowChanging(Me, New UIPartRowChangeEvent(CType(e.Row,UIPartRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
