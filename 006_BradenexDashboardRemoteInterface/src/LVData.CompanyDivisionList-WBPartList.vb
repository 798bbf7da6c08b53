' Extends the LVData typed DataSet with two tables: the remaining members of
' CompanyDivisionListDataTable, and WBPartListDataTable, which holds twelve columns keyed by a
' Guid. The WBPartList constructor builds the columns and constraints in InitClass. Cloning and
' deserialization bring the columns back another way, so InitVars re-binds the cached column
' fields by name. Both tables route all row construction through NewRowFromBuilder, so every row
' is of the typed row class. Each OnRow* override runs the base handler first and then raises a
' matching typed event. GetTypedTableSchema describes a table for XML serialization and adds the
' dataset schema to the caller's schema set only when an equal copy is not already there.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Partial Public Class LVData
    Inherits DataSet
    
    Partial Public Class CompanyDivisionListDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns a detached row that is not yet in Rows. The cast succeeds because NewRow builds
        ''' the row through the NewRowFromBuilder override below. The row only joins the table when
        ''' it is added to Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCompanyDivisionListRow() As CompanyDivisionListRow
            Return CType(Me.NewRow,CompanyDivisionListRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it constructs a row, so every row in the table is a
        ''' CompanyDivisionListRow. The typed casts in this class and the event overrides rely on
        ''' that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CompanyDivisionListRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it allocates
        ''' arrays of rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CompanyDivisionListRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so plain RowChanged handlers see the change before the typed
        ''' event fires with the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompanyDivisionListRowChanged(Me, New CompanyDivisionListRowChangeEvent(CType(e.Row,CompanyDivisionListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, after the base RowChanging handlers, with the row
        ''' cast to the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompanyDivisionListRowChanging(Me, New CompanyDivisionListRowChangeEvent(CType(e.Row,CompanyDivisionListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Mirrors OnRowChanged for deletions: base handlers first, then the typed Deleted event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompanyDivisionListRowDeleted(Me, New CompanyDivisionListRowChangeEvent(CType(e.Row,CompanyDivisionListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowDeleting handlers run first, then the typed Deleting event for the same row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompanyDivisionListRowDeleting(Me, New CompanyDivisionListRowChangeEvent(CType(e.Row,CompanyDivisionListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending deletion is left behind for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCompanyDivisionListRow(ByVal row As CompanyDivisionListRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Used as an XML schema provider. It builds a complex type whose content is a sequence of
        ''' schema elements followed by a diffgram element, tagged with fixed attributes for the
        ''' dataset namespace and the table type name. It then makes sure the LVData schema is in
        ''' xs, adding it only if the comparison below finds no equal copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            ' Allows zero or more elements from the XML Schema namespace, validated laxly, so an
            ' inline schema may precede the data.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one element from the
            ' diffgram namespace, which carries the rows.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes let a reader recognize which dataset namespace and which table type
            ' the element belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CompanyDivisionListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the dataset schema that the comparison and the final Add use. When xs has no
            ' schema for its target namespace, the comparison is skipped and the schema is added
            ' directly.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate is then
                    ' written into s2, and SetLength(0) clears s2 first so bytes from the previous
                    ' candidate cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop runs only on
                        ' equal lengths. For example, s1 with 840 bytes and a candidate with 812
                        ' bytes moves straight on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test while the bytes agree. The
                            ' loop ends either on a differing byte or when s1 runs out of input.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 was read to its end, the candidate counts as already
                            ' present. The type is returned without adding dsSchema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema matched or the namespace was absent. The dataset schema is
            ' added so that xs contains the LVData schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WBPartListDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The twelve column fields are set by InitClass when the table is built, or by InitVars
        ''' after cloning or deserialization. The *Column properties return them as they stand.
        ''' </summary>
        Private columnWBPartKey As DataColumn
        
        Private columnWBPart As DataColumn
        
        Private columnLongName As DataColumn
        
        Private columnWBType As DataColumn
        
        Private columnWBClass As DataColumn
        
        Private columnSequence As DataColumn
        
        Private columnGLAcct As DataColumn
        
        Private columnNote As DataColumn
        
        Private columnBudgetTemplate As DataColumn
        
        Private columnChangeOrders As DataColumn
        
        Private columnActive As DataColumn
        
        Private columnUpdateTS As DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the table completes its initialization only
        ''' after all columns and constraints exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WBPartList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the source's DataSet. table.DataSet must not be
        ''' Nothing, since it is dereferenced for each comparison. Neither InitClass nor InitVars
        ''' runs here, so the column fields stay Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the fields to them by name, and InitClass is skipped so no columns are created twice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns a cached field and returns Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WBPartKeyColumn() As DataColumn
            Get
                Return Me.columnWBPartKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WBPartColumn() As DataColumn
            Get
                Return Me.columnWBPart
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LongNameColumn() As DataColumn
            Get
                Return Me.columnLongName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WBTypeColumn() As DataColumn
            Get
                Return Me.columnWBType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WBClassColumn() As DataColumn
            Get
                Return Me.columnWBClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GLAcctColumn() As DataColumn
            Get
                Return Me.columnGLAcct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BudgetTemplateColumn() As DataColumn
            Get
                Return Me.columnBudgetTemplate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChangeOrdersColumn() As DataColumn
            Get
                Return Me.columnChangeOrders
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted. Browsable(false) keeps it out of property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts to the typed row, which NewRowFromBuilder guarantees.
        ''' An out-of-range index fails inside Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WBPartListRow
            Get
                Return CType(Me.Rows(index),WBPartListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised from the OnRow* overrides after the base
        ''' DataTable events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WBPartListRowChanging As WBPartListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WBPartListRowChanged As WBPartListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WBPartListRowDeleting As WBPartListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WBPartListRowDeleted As WBPartListRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table, for example from NewWBPartListRow. Adding it enforces
        ''' the key and the column rules set in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddWBPartListRow(ByVal row As WBPartListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row and fills it through ItemArray, whose order must match the column order in
        ''' InitClass. Reordering columns there means reordering this array. Rows.Add then enforces
        ''' the constraints; for example, a WBPartKey already in the table is rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddWBPartListRow(ByVal WBPartKey As System.Guid, ByVal WBPart As String, ByVal LongName As String, ByVal WBType As String, ByVal WBClass As String, ByVal Sequence As Short, ByVal GLAcct As String, ByVal Note As String, ByVal BudgetTemplate As Boolean, ByVal ChangeOrders As Boolean, ByVal Active As Boolean, ByVal UpdateTS() As Byte) As WBPartListRow
            Dim rowWBPartListRow As WBPartListRow = CType(Me.NewRow,WBPartListRow)
            Dim columnValuesArray() As Object = New Object() {WBPartKey, WBPart, LongName, WBType, WBClass, Sequence, GLAcct, Note, BudgetTemplate, ChangeOrders, Active, UpdateTS}
            rowWBPartListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWBPartListRow)
            Return rowWBPartListRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that InitClass sets on WBPartKey and returns Nothing
        ''' when no row has the given Guid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByWBPartKey(ByVal WBPartKey As System.Guid) As WBPartListRow
            Return CType(Me.Rows.Find(New Object() {WBPartKey}),WBPartListRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows as untyped DataRow objects, including rows marked Deleted, so callers
        ''' cast each item.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance. InitVars then binds the copy's
        ''' column fields to the columns it actually holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As WBPartListDataTable = CType(MyBase.Clone,WBPartListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh table, so clones and copies are
        ''' WBPartListDataTable and not a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New WBPartListDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. A name missing from Columns leaves its field Nothing, so
        ''' these names must match those used in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWBPartKey = MyBase.Columns("WBPartKey")
            Me.columnWBPart = MyBase.Columns("WBPart")
            Me.columnLongName = MyBase.Columns("LongName")
            Me.columnWBType = MyBase.Columns("WBType")
            Me.columnWBClass = MyBase.Columns("WBClass")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnGLAcct = MyBase.Columns("GLAcct")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnBudgetTemplate = MyBase.Columns("BudgetTemplate")
            Me.columnChangeOrders = MyBase.Columns("ChangeOrders")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        ''' <summary>
        ''' Creates the twelve columns in the order that the AddWBPartListRow array relies on, all
        ''' mapped as XML elements, and then applies the key and the per-column rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWBPartKey = New DataColumn("WBPartKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBPartKey)
            Me.columnWBPart = New DataColumn("WBPart", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBPart)
            Me.columnLongName = New DataColumn("LongName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongName)
            Me.columnWBType = New DataColumn("WBType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBType)
            Me.columnWBClass = New DataColumn("WBClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBClass)
            Me.columnSequence = New DataColumn("Sequence", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnGLAcct = New DataColumn("GLAcct", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLAcct)
            Me.columnNote = New DataColumn("Note", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnBudgetTemplate = New DataColumn("BudgetTemplate", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudgetTemplate)
            Me.columnChangeOrders = New DataColumn("ChangeOrders", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeOrders)
            Me.columnActive = New DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The final argument true makes WBPartKey the primary key, which FindByWBPartKey
            ' depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnWBPartKey}, true))
            ' WBPartKey, WBPart, LongName, WBType, Sequence, BudgetTemplate, ChangeOrders and
            ' Active reject DBNull. WBClass, GLAcct, Note and UpdateTS may be null.
            Me.columnWBPartKey.AllowDBNull = false
            Me.columnWBPartKey.Unique = true
            Me.columnWBPart.AllowDBNull = false
            ' String lengths are capped per column: WBPart at 16 characters, LongName at 50,
            ' WBType and WBClass at 2, GLAcct at 14 and Note at 1000. A 17-character WBPart value
            ' is rejected when set.
            Me.columnWBPart.MaxLength = 16
            Me.columnLongName.AllowDBNull = false
            Me.columnLongName.MaxLength = 50
            Me.columnWBType.AllowDBNull = false
            Me.columnWBType.MaxLength = 2
            Me.columnWBClass.MaxLength = 2
            Me.columnSequence.AllowDBNull = false
            Me.columnGLAcct.MaxLength = 14
            Me.columnNote.MaxLength = 1000
            Me.columnBudgetTemplate.AllowDBNull = false
            Me.columnChangeOrders.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            ' Marks UpdateTS read-only, so the table refuses edits to it once a row belongs to the
            ' table.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with default values. It must be passed to AddWBPartListRow
        ''' before it counts in Rows or can be found by key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewWBPartListRow() As WBPartListRow
            Return CType(Me.NewRow,WBPartListRow)
        End Function
        
        ''' <summary>
        ''' Every row the table constructs goes through here, which keeps the casts in Item,
        ''' FindByWBPartKey and the events valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New WBPartListRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable for the row arrays it allocates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(WBPartListRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run first, then WBPartListRowChanged with the same row and
        ''' action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WBPartListRowChanged(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, after the base RowChanging handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WBPartListRowChanging(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowDeleted handlers run first, then the typed Deleted event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WBPartListRowDeleted(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Base RowDeleting handlers run first, then the typed Deleting event for the row about to
        ''' be deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WBPartListRowDeleting(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright instead of marking it Deleted, so no pending deletion
        ''' remains for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveWBPartListRow(ByVal row As WBPartListRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
