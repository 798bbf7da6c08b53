' Part of the typed PMData DataSet: the rest of the CatalogFile table and the start of the
' CatalogFileCheckout table, both built on DataTable. Each table keeps one field per column. A
' fresh table creates its columns in InitClass, while a deserialized or cloned one binds the
' fields to existing columns by name in InitVars, so the typed accessors work either way. Rows are
' always built as the typed row class, which makes the casts in the lookup, indexer and event code
' valid. GetTypedTableSchema serves as the XML schema provider and registers the DataSet schema in
' a schema set at most once.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class CatalogFileDataTable
        Inherits DataTable
        
        ''' <summary>
        ''' Returns a new CatalogFileDataTable, so copies the base class makes (such as Clone or
        ''' Copy) are this typed class and not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New CatalogFileDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the column of the same name already in the table. This is
        ''' needed after deserialization or cloning, where InitClass does not run. If a name is
        ''' absent, Columns(name) gives Nothing, so that field stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocKey = MyBase.Columns("DocKey")
            Me.columnDocReference = MyBase.Columns("DocReference")
            Me.columnCatType = MyBase.Columns("CatType")
            Me.columnContainerKey = MyBase.Columns("ContainerKey")
            Me.columnSourceContact = MyBase.Columns("SourceContact")
            Me.columnAltFileContact = MyBase.Columns("AltFileContact")
            Me.columnByDocMasterKey = MyBase.Columns("ByDocMasterKey")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnkeyword = MyBase.Columns("keyword")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnSourceDocNo = MyBase.Columns("SourceDocNo")
            Me.columnSourceBatchNo = MyBase.Columns("SourceBatchNo")
            Me.columnReferenceDate = MyBase.Columns("ReferenceDate")
            Me.columnFileType = MyBase.Columns("FileType")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnGeoLat = MyBase.Columns("GeoLat")
            Me.columnGeoLng = MyBase.Columns("GeoLng")
            Me.columnsfGenerated = MyBase.Columns("sfGenerated")
            Me.columnRefreshBookmarks = MyBase.Columns("RefreshBookmarks")
            Me.columnRoutedContent = MyBase.Columns("RoutedContent")
            Me.columnConfidential = MyBase.Columns("Confidential")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        ''' <summary>
        ''' Creates the CatalogFile schema for a new table. Columns are added in a fixed order, and
        ''' that order sets each column's ItemArray position. After the columns, it adds the key
        ''' constraint and the per-column limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocKey = New DataColumn("DocKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocKey)
            Me.columnDocReference = New DataColumn("DocReference", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocReference)
            Me.columnCatType = New DataColumn("CatType", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatType)
            Me.columnContainerKey = New DataColumn("ContainerKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerKey)
            Me.columnSourceContact = New DataColumn("SourceContact", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceContact)
            Me.columnAltFileContact = New DataColumn("AltFileContact", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltFileContact)
            Me.columnByDocMasterKey = New DataColumn("ByDocMasterKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByDocMasterKey)
            Me.columnFileName = New DataColumn("FileName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnkeyword = New DataColumn("keyword", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkeyword)
            Me.columnOther = New DataColumn("Other", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnSourceDocNo = New DataColumn("SourceDocNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocNo)
            Me.columnSourceBatchNo = New DataColumn("SourceBatchNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBatchNo)
            Me.columnReferenceDate = New DataColumn("ReferenceDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceDate)
            Me.columnFileType = New DataColumn("FileType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnProject = New DataColumn("Project", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnDivisionID = New DataColumn("DivisionID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnGeoLat = New DataColumn("GeoLat", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeoLat)
            Me.columnGeoLng = New DataColumn("GeoLng", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeoLng)
            Me.columnsfGenerated = New DataColumn("sfGenerated", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsfGenerated)
            Me.columnRefreshBookmarks = New DataColumn("RefreshBookmarks", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshBookmarks)
            Me.columnRoutedContent = New DataColumn("RoutedContent", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoutedContent)
            Me.columnConfidential = New DataColumn("Confidential", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfidential)
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The final True argument makes this unique constraint on DocKey the table's primary
            ' key, so Rows.Find on this table matches DocKey values.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnDocKey}, true))
            ' DocKey must be present and distinct in every row. Adding a row with a null or
            ' repeated DocKey throws when the row is added.
            Me.columnDocKey.AllowDBNull = false
            Me.columnDocKey.Unique = true
            ' MaxLength limits string values. Assigning a longer FileName, keyword, Other,
            ' SourceBatchNo, FileType or Project value throws instead of cutting it short.
            Me.columnFileName.MaxLength = 255
            Me.columnkeyword.MaxLength = 200
            Me.columnOther.MaxLength = 200
            Me.columnSourceBatchNo.MaxLength = 16
            ' FileType and the four Boolean flags reject DBNull, so a new row needs values for all
            ' five before it can be added.
            Me.columnFileType.AllowDBNull = false
            Me.columnFileType.MaxLength = 8
            Me.columnProject.MaxLength = 32
            Me.columnsfGenerated.AllowDBNull = false
            Me.columnRefreshBookmarks.AllowDBNull = false
            Me.columnRoutedContent.AllowDBNull = false
            Me.columnConfidential.AllowDBNull = false
            ' Read-only, so once a row is in the table its UpdateTS byte array can't be assigned
            ' through the row. Values still arrive through loads and merges.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' The base NewRow calls NewRowFromBuilder, so this cast can't fail. The row it returns is
        ''' detached until it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCatalogFileRow() As CatalogFileRow
            Return CType(Me.NewRow,CatalogFileRow)
        End Function
        
        ''' <summary>
        ''' Every row the table builds comes from here, so each row in Rows is a CatalogFileRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CatalogFileRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base class the typed row class to use when it creates arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CatalogFileRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so DataTable's own RowChanged subscribers are notified
        ''' before the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate so the typed event arguments are only built when
            ' a handler is attached. The same pattern appears in the three overrides below.
            If (Not (Me.CatalogFileRowChangedEvent) Is Nothing) Then
                RaiseEvent CatalogFileRowChanged(Me, New CatalogFileRowChangeEvent(CType(e.Row,CatalogFileRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. A handler that throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CatalogFileRowChangingEvent) Is Nothing) Then
                RaiseEvent CatalogFileRowChanging(Me, New CatalogFileRowChangeEvent(CType(e.Row,CatalogFileRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is deleted and its current values can no longer be read,
        ''' only its original ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CatalogFileRowDeletedEvent) Is Nothing) Then
                RaiseEvent CatalogFileRowDeleted(Me, New CatalogFileRowChangeEvent(CType(e.Row,CatalogFileRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CatalogFileRowDeletingEvent) Is Nothing) Then
                RaiseEvent CatalogFileRowDeleting(Me, New CatalogFileRowChangeEvent(CType(e.Row,CatalogFileRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so no pending deletion is
        ''' left for a later update to apply. Use the row's Delete to keep one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCatalogFileRow(ByVal row As CatalogFileRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Acts as the XmlSchemaProvider: it describes the table as a complex type and makes sure
        ''' the whole PMData schema is in xs. A fresh PMData is created only to read its namespace
        ''' and schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As PMData = New PMData()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard admits zero or more inline XML Schema elements, and Lax validates
            ' them only when a matching schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' The second wildcard requires at least one diffgram element, which carries the
            ' table's row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            ' The two fixed attributes record the DataSet namespace and this table's type name in
            ' the element, so the table can be matched to its type when read back.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CatalogFileDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to xs only if no identical schema is already registered
            ' under the same target namespace. This keeps repeated calls from adding it twice.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing for that namespace, the comparison is skipped and the schema
            ' is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each candidate is serialized into s2 and compared with the serialized
                    ' DataSet schema held in s1.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is emptied before each candidate so bytes from an earlier candidate
                        ' can't be left over and change its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so candidates of a different size are
                        ' rejected without reading their bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first unequal byte or at
                            ' the end of s1. For example, two 120-byte streams that differ at byte
                            ' 40 stop at position 41.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If s1 reached its full length, the candidate is taken as identical
                            ' and the type is returned without adding the schema again. In the
                            ' 120-byte example, stopping at 41 moves on to the next candidate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early Return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, so the DataSet schema is registered once
            ' and the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CatalogFileCheckoutDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' TableName is set before InitClass so the columns are created under the table's final
        ''' name. BeginInit and EndInit hold back the table's initialization processing until all
        ''' columns are set up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CatalogFileCheckout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of an existing table without copying its columns, rows
        ''' or field bindings. It reads table.DataSet, so the source table must belong to a DataSet,
        ''' or a NullReferenceException follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source overrides its
            ' DataSet's value. Otherwise this table keeps inheriting them from whatever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data. InitVars then
        ''' binds the column fields, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the field set by InitClass or InitVars, so it is Nothing
        ''' until one of those has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheckoutKeyColumn() As DataColumn
            Get
                Return Me.columnCheckoutKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileDocKeyColumn() As DataColumn
            Get
                Return Me.columnFileDocKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevIDColumn() As DataColumn
            Get
                Return Me.columnRevID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserKeyColumn() As DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheckedOutColumn() As DataColumn
            Get
                Return Me.columnCheckedOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheckedInColumn() As DataColumn
            Get
                Return Me.columnCheckedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpiresColumn() As DataColumn
            Get
                Return Me.columnExpires
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. Browsable(False) hides it from designer property grids.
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
        ''' An index outside 0 to Count - 1 throws from Rows. The cast is valid because the table
        ''' builds only typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CatalogFileCheckoutRow
            Get
                Return CType(Me.Rows(index),CatalogFileCheckoutRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, with handlers of the
        ''' CatalogFileCheckoutRowChangeEventHandler type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileCheckoutRowChanging As CatalogFileCheckoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileCheckoutRowChanged As CatalogFileCheckoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileCheckoutRowDeleting As CatalogFileCheckoutRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileCheckoutRowDeleted As CatalogFileCheckoutRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing typed row. Constraint checks run at this point, and adding a row that
        ''' already belongs to a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCatalogFileCheckoutRow(ByVal row As CatalogFileCheckoutRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, and returns the added row so callers can keep
        ''' working with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCatalogFileCheckoutRow(ByVal CheckoutKey As System.Guid, ByVal FileDocKey As System.Guid, ByVal RevID As Short, ByVal UserKey As System.Guid, ByVal Status As String, ByVal CheckedOut As Date, ByVal CheckedIn As Date, ByVal Expires As Date, ByVal UpdateTS As Byte()) As CatalogFileCheckoutRow
            Dim rowCatalogFileCheckoutRow As CatalogFileCheckoutRow = CType(Me.NewRow,CatalogFileCheckoutRow)
            ' The array order must match the table's column order: CheckoutKey, FileDocKey, RevID,
            ' UserKey, Status, CheckedOut, CheckedIn, Expires, UpdateTS. A value in the wrong
            ' position lands in the wrong column or fails type conversion.
            Dim columnValuesArray() As Object = New Object() {CheckoutKey, FileDocKey, RevID, UserKey, Status, CheckedOut, CheckedIn, Expires, UpdateTS}
            rowCatalogFileCheckoutRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCatalogFileCheckoutRow)
            Return rowCatalogFileCheckoutRow
        End Function
        
        ''' <summary>
        ''' Rows.Find matches the given value against the table's primary key and returns Nothing
        ''' when no row has it. If the table has no primary key, Find throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFileDocKey(ByVal FileDocKey As System.Guid) As CatalogFileCheckoutRow
            Return CType(Me.Rows.Find(New Object() {FileDocKey}),CatalogFileCheckoutRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so each item is a DataRow typed as Object and must be cast to
        ''' CatalogFileCheckoutRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base Clone copies the schema into a new typed instance, InitVars binds that
        ''' clone's fields to its own columns. Without this step, the clone's accessors would not
        ''' point at the clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As CatalogFileCheckoutDataTable = CType(MyBase.Clone,CatalogFileCheckoutDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class for Clone and Copy, so the copies are
        ''' CatalogFileCheckoutDataTable instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New CatalogFileCheckoutDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name to the table's existing columns, after deserialization
        ''' or cloning. A name that is not found leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCheckoutKey = MyBase.Columns("CheckoutKey")
            Me.columnFileDocKey = MyBase.Columns("FileDocKey")
            Me.columnRevID = MyBase.Columns("RevID")
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCheckedOut = MyBase.Columns("CheckedOut")
            Me.columnCheckedIn = MyBase.Columns("CheckedIn")
            Me.columnExpires = MyBase.Columns("Expires")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
    End Class
    
End Class
