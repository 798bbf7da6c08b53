' Extends the PMData DataSet with typed tables: the row-deletion events and schema provider of
' DocPostingDataTable, all of CurrentUserPermProjectListDataTable, and the column fields,
' constructors and first column accessor of DocRouteStepDataTable. Each table builds its columns
' in InitClass when it is constructed. InitVars rebinds the column fields by name after
' deserialization or Clone, so the typed accessors point at the columns the table actually owns.
' Row events from the DataTable base are raised again as typed events once the base handler has
' run. GetTypedTableSchema returns an XML schema type for a table and adds the PMData schema to
' the caller's schema set unless an equal-looking one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class DocPostingDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Runs the base deletion handling first, then raises DocPostingRowDeleted with the row
        ''' cast to DocPostingRow and the same action, so typed handlers see the row after the base
        ''' processing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocPostingRowDeleted(Me, New DocPostingRowChangeEvent(CType(e.Row,DocPostingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed DocPostingRowDeleting handlers run after the base handler but before the deletion
        ''' is carried out.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocPostingRowDeleting(Me, New DocPostingRowChangeEvent(CType(e.Row,DocPostingRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocPostingRow(ByVal row As DocPostingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As PMData = New PMData()
            ' The first wildcard admits zero or more elements from the XML Schema namespace, with
            ' no upper bound through Decimal.MaxValue, so an inline schema may come before the
            ' data. Lax means those elements are validated only where a matching declaration is
            ' known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, where
            ' DataSet XML carries rows and their states. MaxOccurs keeps its default of one.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes tie the type to this dataset's namespace and to the table
            ' class name, so a reader can map the XML back to this class.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocPostingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema should enter xs only once. When xs already holds schemas for its
            ' target namespace, each of them is compared with it first.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' dsSchema is written to s1 once. Each candidate is rewritten into s2 after s2
                    ' is cut to zero length, so no bytes from the previous candidate remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are not compared, so the byte walk is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition does the work: each
                            ' pass reads one byte from each stream, and the loop stops at the
                            ' first unequal pair or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the candidate is taken as the same
                            ' schema and the type is returned without adding dsSchema again. The
                            ' Finally block still closes both streams.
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
            ' Reached when xs has no schema for the namespace or no candidate passed the
            ' comparison, so the dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CurrentUserPermProjectListDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass during construction and by InitVars after
        ''' deserialization or Clone. The typed column properties return them.
        ''' </summary>
        Private columnUserKey As DataColumn
        
        ''' <summary>
        ''' Project is the table's primary key, so its values must be non-null and unique.
        ''' </summary>
        Private columnProject As DataColumn
        
        ''' <summary>
        ''' PermitsLoaded rejects DBNull, so every row carries an explicit Boolean.
        ''' </summary>
        Private columnPermitsLoaded As DataColumn
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the columns and the primary-key
        ''' constraint are set up as one initialization after the table name is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CurrentUserPermProjectList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an untyped table. No columns are created and
        ''' InitVars is not called, so the column fields stay Nothing here. The source table must
        ''' belong to a DataSet, because its DataSet's settings are read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values, so settings the source merely inherits are not pinned on the new
            ' table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names.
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
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the column fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserKeyColumn() As DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectColumn() As DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PermitsLoadedColumn() As DataColumn
            Get
                Return Me.columnPermitsLoaded
            End Get
        End Property
        
        ''' <summary>
        ''' Count and the default Item read straight from Rows. Item casts the row it gets, so an
        ''' index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CurrentUserPermProjectListRow
            Get
                Return CType(Me.Rows(index),CurrentUserPermProjectListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are the typed counterparts of the DataTable row events. The OnRow overrides below
        ''' raise each one after the base handler runs.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserPermProjectListRowChanging As CurrentUserPermProjectListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserPermProjectListRowChanged As CurrentUserPermProjectListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserPermProjectListRowDeleting As CurrentUserPermProjectListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserPermProjectListRowDeleted As CurrentUserPermProjectListRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built, for example by NewCurrentUserPermProjectListRow. The
        ''' Project constraints are checked on add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCurrentUserPermProjectListRow(ByVal row As CurrentUserPermProjectListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills the values in column order: UserKey, Project, PermitsLoaded. UserKey comes from
        ''' the parent CurrentUserRow; with no parent, that array entry stays Nothing. Example: a
        ''' parent whose first value is Guid g, with Project "A" and True, gives {g, "A", True}.
        ''' Rows.Add throws if Project is Nothing or already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCurrentUserPermProjectListRow(ByVal parentCurrentUserRowByCurrentUserProjectPermList As CurrentUserRow, ByVal Project As String, ByVal PermitsLoaded As Boolean) As CurrentUserPermProjectListRow
            Dim rowCurrentUserPermProjectListRow As CurrentUserPermProjectListRow = CType(Me.NewRow,CurrentUserPermProjectListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Project, PermitsLoaded}
            If (Not (parentCurrentUserRowByCurrentUserProjectPermList) Is Nothing) Then
                ' parent(0) reads the parent row's first column by position, not by name.
                columnValuesArray(0) = parentCurrentUserRowByCurrentUserProjectPermList(0)
            End If
            rowCurrentUserPermProjectListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCurrentUserPermProjectListRow)
            Return rowCurrentUserPermProjectListRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, which InitClass sets to Project alone. The result is
        ''' Nothing when no row has that project.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByProject(ByVal Project As String) As CurrentUserPermProjectListRow
            Return CType(Me.Rows.Find(New Object() {Project}),CurrentUserPermProjectListRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the Rows collection. Each item is a CurrentUserPermProjectListRow returned as
        ''' Object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies the schema into an instance from CreateInstance. InitVars then
        ''' rebinds the column fields by name to the clone's own columns instead of this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As CurrentUserPermProjectListDataTable = CType(MyBase.Clone,CurrentUserPermProjectListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes copies from the base class come out as this typed class, which the cast in Clone
        ''' depends on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New CurrentUserPermProjectListDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A name that is absent from Columns leaves its field
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnPermitsLoaded = MyBase.Columns("PermitsLoaded")
        End Sub
        
        ''' <summary>
        ''' Defines the columns: UserKey as Guid, Project as String and PermitsLoaded as Boolean,
        ''' all mapped as XML elements. The True argument of the UniqueConstraint makes Project the
        ''' primary key, which FindByProject needs. UserKey keeps accepting DBNull, which matters
        ''' when a row is added without a parent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUserKey = New DataColumn("UserKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnProject = New DataColumn("Project", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnPermitsLoaded = New DataColumn("PermitsLoaded", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitsLoaded)
            Me.Constraints.Add(New UniqueConstraint("CurrentUserPermProjectListKey1", New DataColumn() {Me.columnProject}, true))
            Me.columnProject.AllowDBNull = false
            Me.columnProject.Unique = true
            Me.columnPermitsLoaded.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It joins the table only when it is
        ''' added, for example through AddCurrentUserPermProjectListRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCurrentUserPermProjectListRow() As CurrentUserPermProjectListRow
            Return CType(Me.NewRow,CurrentUserPermProjectListRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row the table creates is a CurrentUserPermProjectListRow.
        ''' The casts in Item, in the event overrides and in NewCurrentUserPermProjectListRow depend
        ''' on that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CurrentUserPermProjectListRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CurrentUserPermProjectListRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed Changed event with the cast row and the
        ''' action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CurrentUserPermProjectListRowChanged(Me, New CurrentUserPermProjectListRowChangeEvent(CType(e.Row,CurrentUserPermProjectListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed Changing handlers run before the change is committed to the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CurrentUserPermProjectListRowChanging(Me, New CurrentUserPermProjectListRowChangeEvent(CType(e.Row,CurrentUserPermProjectListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raises the typed Deleted event after the base handling of a completed deletion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CurrentUserPermProjectListRowDeleted(Me, New CurrentUserPermProjectListRowChangeEvent(CType(e.Row,CurrentUserPermProjectListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raises the typed Deleting event while the row has not yet been deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CurrentUserPermProjectListRowDeleting(Me, New CurrentUserPermProjectListRowChangeEvent(CType(e.Row,CurrentUserPermProjectListRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCurrentUserPermProjectListRow(ByVal row As CurrentUserPermProjectListRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' This is the schema provider named in the XmlSchemaProviderAttribute on this class. It
        ''' takes the same steps as the DocPosting provider, but tableTypeName is fixed to this
        ''' class's name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As PMData = New PMData()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CurrentUserPermProjectListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The serializable schema of the newly built PMData is the one that is compared and,
            ' if needed, added.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass compares one byte from each stream, and the walk ends at
                            ' the first difference or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' and xs is left unchanged.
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
            ' Added only when no schema already in xs for this namespace passed the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DocRouteStepDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field holds one DocRouteStep column, and RouteStepKeyColumn returns
        ''' columnRouteStepKey.
        ''' </summary>
        Private columnRouteStepKey As DataColumn
        
        Private columnDocMasterKey As DataColumn
        
        Private columnStage As DataColumn
        
        Private columnSequence As DataColumn
        
        Private columnCreated As DataColumn
        
        Private columnReached As DataColumn
        
        Private columnContentSet As DataColumn
        
        Private columnResolved As DataColumn
        
        Private columnNextStepKey As DataColumn
        
        Private columnUpdateTS As DataColumn
        
        ''' <summary>
        ''' Sets the table name to DocRouteStep, then runs InitClass between BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocRouteStep"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings and creates no columns. The source table must belong to
        ''' a DataSet.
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
        ''' The base constructor restores the columns, and InitVars binds the column fields to them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns columnRouteStepKey as it was bound during construction or deserialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteStepKeyColumn() As DataColumn
            Get
                Return Me.columnRouteStepKey
            End Get
        End Property
        
    End Class
    
End Class
