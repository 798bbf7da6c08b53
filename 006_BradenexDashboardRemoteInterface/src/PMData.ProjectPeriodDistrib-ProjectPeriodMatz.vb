' Defines typed DataTable classes inside the PMData DataSet: ProjectPeriodDistribDataTable holds
' per-fiscal-period amount rows keyed by a GUID and linked to a parent ProjectFBDetail row, and
' ProjectPeriodMatzDataTable's constructors are also declared here. On a fresh construction,
' InitClass builds the eleven columns and the primary key. After deserialization or cloning,
' InitVars re-binds the typed column fields by name to columns that already exist. NewRow goes
' through NewRowFromBuilder, so every row is a typed row, and the four row-change overrides
' re-raise the base notifications as typed events. GetTypedTableSchema supplies the XML schema for
' the table and adds the dataset schema to the caller's schema set unless a matching copy is
' already there.
Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed table of ProjectPeriodDistrib rows. The schema-provider attribute sends XML
    ''' serialization to GetTypedTableSchema, and IEnumerable lets For Each walk the table's rows
    ''' directly.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ProjectPeriodDistribDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These column fields are created by InitClass on normal construction and re-bound by
        ''' InitVars when the columns already exist. The ...Column properties below return them as
        ''' they stand.
        ''' </summary>
        Private columnPBDistribKey As Global.System.Data.DataColumn
        
        Private columnForecastRowKey As Global.System.Data.DataColumn
        
        Private columnFiscalPeriod As Global.System.Data.DataColumn
        
        Private columnActAmount As Global.System.Data.DataColumn
        
        Private columnEACAmount As Global.System.Data.DataColumn
        
        Private columnFACAmount As Global.System.Data.DataColumn
        
        Private columnORGAmount As Global.System.Data.DataColumn
        
        Private columnChangeType As Global.System.Data.DataColumn
        
        Private columnChangeAmountNet As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        Private columnTaskRowKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The name is set first, and InitClass runs between BeginInit and EndInit, so the
            ' columns and the constraint are set up as one initialization.
            MyBase.New
            Me.TableName = "ProjectPeriodDistrib"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's value. Where the
            ' two match, this table keeps inheriting the value instead of fixing it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, two separate "en-US"
            ' CultureInfo objects compare equal, so nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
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
        Public ReadOnly Property PBDistribKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBDistribKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForecastRowKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForecastRowKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FiscalPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EACAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEACAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FACAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORGAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORGAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChangeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChangeAmountNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeAmountNet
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
        Public ReadOnly Property TaskRowKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskRowKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count, which includes rows marked Deleted until changes are
                ' accepted. Browsable(false) hides it from designer property lists.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectPeriodDistribRow
            Get
                ' The index is a zero-based position in Rows, and an out-of-range index throws
                ' from the Rows collection. The cast holds because NewRowFromBuilder only ever
                ' creates ProjectPeriodDistribRow instances.
                Return CType(Me.Rows(index),ProjectPeriodDistribRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On... overrides further down, each after the
        ''' base table's own notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectPeriodDistribRowChanging As ProjectPeriodDistribRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectPeriodDistribRowChanged As ProjectPeriodDistribRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectPeriodDistribRowDeleting As ProjectPeriodDistribRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectPeriodDistribRowDeleted As ProjectPeriodDistribRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProjectPeriodDistribRow(ByVal row As ProjectPeriodDistribRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjectPeriodDistribRow( _
                    ByVal PBDistribKey As System.Guid,  _
                    ByVal parentProjectFBDetailRowByProjectFBDetail_ProjectPeriodDistrib As ProjectFBDetailRow,  _
                    ByVal FiscalPeriod As String,  _
                    ByVal ActAmount As Decimal,  _
                    ByVal EACAmount As Decimal,  _
                    ByVal FACAmount As Decimal,  _
                    ByVal ORGAmount As Decimal,  _
                    ByVal ChangeType As Short,  _
                    ByVal ChangeAmountNet As Decimal,  _
                    ByVal UpdateTS() As Byte,  _
                    ByVal TaskRowKey As System.Guid) As ProjectPeriodDistribRow
            ' The new row starts detached, with every column at its default.
            Dim rowProjectPeriodDistribRow As ProjectPeriodDistribRow = CType(Me.NewRow,ProjectPeriodDistribRow)
            ' Array positions follow the column order built in InitClass. Slot 1 is
            ' ForecastRowKey, which is left Nothing here so the parent row can fill it.
            Dim columnValuesArray() As Object = New Object() {PBDistribKey, Nothing, FiscalPeriod, ActAmount, EACAmount, FACAmount, ORGAmount, ChangeType, ChangeAmountNet, UpdateTS, TaskRowKey}
            If (Not (parentProjectFBDetailRowByProjectFBDetail_ProjectPeriodDistrib) Is Nothing) Then
                ' The link to the parent is made by copying the value in the parent row's first
                ' column into ForecastRowKey.
                columnValuesArray(1) = parentProjectFBDetailRowByProjectFBDetail_ProjectPeriodDistrib(0)
            End If
            ' Entries that are Nothing leave their column at its default of DBNull. ForecastRowKey
            ' disallows nulls, so with no parent row the Add below fails. The read-only UpdateTS
            ' and TaskRowKey can be assigned here only because the row is not yet in the table.
            rowProjectPeriodDistribRow.ItemArray = columnValuesArray
            ' Adding checks the constraints. A PBDistribKey already present raises
            ' ConstraintException, a null in a required column raises NoNullAllowedException, and
            ' in both cases the row is not added.
            Me.Rows.Add(rowProjectPeriodDistribRow)
            Return rowProjectPeriodDistribRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPBDistribKey(ByVal PBDistribKey As System.Guid) As ProjectPeriodDistribRow
            ' Rows.Find needs the primary key that Constraint1 sets up on PBDistribKey. It returns
            ' Nothing when no row has that GUID, so callers must check the result before using it.
            Return CType(Me.Rows.Find(New Object() {PBDistribKey}),ProjectPeriodDistribRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection, so rows marked Deleted are included.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance obtained from CreateInstance.
            ' InitVars then points the copy's typed fields at the copy's own columns.
            Dim cln As ProjectPeriodDistribDataTable = CType(MyBase.Clone,ProjectPeriodDistribDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base Clone and Copy, so their results are this typed class and the
            ' cast in Clone succeeds.
            Return New ProjectPeriodDistribDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPBDistribKey = MyBase.Columns("PBDistribKey")
            Me.columnForecastRowKey = MyBase.Columns("ForecastRowKey")
            Me.columnFiscalPeriod = MyBase.Columns("FiscalPeriod")
            Me.columnActAmount = MyBase.Columns("ActAmount")
            Me.columnEACAmount = MyBase.Columns("EACAmount")
            Me.columnFACAmount = MyBase.Columns("FACAmount")
            Me.columnORGAmount = MyBase.Columns("ORGAmount")
            Me.columnChangeType = MyBase.Columns("ChangeType")
            Me.columnChangeAmountNet = MyBase.Columns("ChangeAmountNet")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnTaskRowKey = MyBase.Columns("TaskRowKey")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their ItemArray positions, which
            ' AddProjectPeriodDistribRow depends on.
            Me.columnPBDistribKey = New Global.System.Data.DataColumn("PBDistribKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBDistribKey)
            Me.columnForecastRowKey = New Global.System.Data.DataColumn("ForecastRowKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForecastRowKey)
            Me.columnFiscalPeriod = New Global.System.Data.DataColumn("FiscalPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscalPeriod)
            Me.columnActAmount = New Global.System.Data.DataColumn("ActAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActAmount)
            Me.columnEACAmount = New Global.System.Data.DataColumn("EACAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEACAmount)
            Me.columnFACAmount = New Global.System.Data.DataColumn("FACAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACAmount)
            Me.columnORGAmount = New Global.System.Data.DataColumn("ORGAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORGAmount)
            Me.columnChangeType = New Global.System.Data.DataColumn("ChangeType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeType)
            Me.columnChangeAmountNet = New Global.System.Data.DataColumn("ChangeAmountNet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeAmountNet)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnTaskRowKey = New Global.System.Data.DataColumn("TaskRowKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskRowKey)
            ' Passing True as the last argument makes this constraint the table's PrimaryKey on
            ' PBDistribKey, which Rows.Find in FindByPBDistribKey requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPBDistribKey}, true))
            ' PBDistribKey, ForecastRowKey, FiscalPeriod, ChangeType and TaskRowKey must hold
            ' values. The four amount columns, ChangeAmountNet and UpdateTS may be DBNull.
            Me.columnPBDistribKey.AllowDBNull = false
            Me.columnPBDistribKey.Unique = true
            ' Captions are display text only. InitVars finds columns by ColumnName, never by
            ' caption.
            Me.columnPBDistribKey.Caption = "DocRevKey"
            Me.columnForecastRowKey.AllowDBNull = false
            Me.columnForecastRowKey.Caption = "DocRevKey"
            Me.columnFiscalPeriod.AllowDBNull = false
            Me.columnFiscalPeriod.Caption = "fiscalno"
            Me.columnActAmount.Caption = "Actual"
            Me.columnEACAmount.Caption = "EAC"
            Me.columnFACAmount.Caption = "FAC"
            Me.columnORGAmount.Caption = "Original"
            Me.columnChangeType.AllowDBNull = false
            Me.columnChangeType.Caption = "Change Type"
            Me.columnChangeAmountNet.Caption = "Original"
            ' UpdateTS and TaskRowKey can be set only while a row is detached. Once the row is in
            ' the table, assigning to either of them throws.
            Me.columnUpdateTS.ReadOnly = true
            Me.columnTaskRowKey.AllowDBNull = false
            Me.columnTaskRowKey.ReadOnly = true
            Me.columnTaskRowKey.Caption = "DocRevKey"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjectPeriodDistribRow() As ProjectPeriodDistribRow
            ' Returns a detached typed row with default values. Its required columns must be
            ' filled before AddProjectPeriodDistribRow is called with it.
            Return CType(Me.NewRow,ProjectPeriodDistribRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row this table creates is a
            ' ProjectPeriodDistribRow, which keeps the casts elsewhere in the class valid.
            Return New ProjectPeriodDistribRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it creates rows internally, for
            ' example while loading data.
            Return GetType(ProjectPeriodDistribRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so subscribers to the untyped RowChanged event are
            ' notified before subscribers to the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent ProjectPeriodDistribRowChanged(Me, New ProjectPeriodDistribRowChangeEvent(CType(e.Row,ProjectPeriodDistribRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a proposed change is applied, with the same base-then-typed order as
            ' the other overrides.
            MyBase.OnRowChanging(e)
            RaiseEvent ProjectPeriodDistribRowChanging(Me, New ProjectPeriodDistribRowChangeEvent(CType(e.Row,ProjectPeriodDistribRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires once a row has been marked deleted. The typed wrapper carries the same row and
            ' action as the base arguments.
            MyBase.OnRowDeleted(e)
            RaiseEvent ProjectPeriodDistribRowDeleted(Me, New ProjectPeriodDistribRowChangeEvent(CType(e.Row,ProjectPeriodDistribRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a row is marked deleted. The handler still receives the row with its
            ' current values.
            MyBase.OnRowDeleting(e)
            RaiseEvent ProjectPeriodDistribRowDeleting(Me, New ProjectPeriodDistribRowChangeEvent(CType(e.Row,ProjectPeriodDistribRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProjectPeriodDistribRow(ByVal row As ProjectPeriodDistribRow)
            ' Rows.Remove deletes the row and accepts the change at once, so no Deleted row
            ' remains for a later update to send to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type describing one serialized table, with a content sequence and
            ' two fixed attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PMData = New PMData()
            ' The first wildcard allows any number of elements from the XML Schema namespace,
            ' including none.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is how an unbounded maximum is expressed here.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DiffGram namespace, which
            ' carries the row data and change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset's namespace and the typed table class name
            ' alongside the content.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProjectPeriodDistribDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full dataset schema is what gets registered in the caller's set, not only this
            ' table's part of it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds schemas for the same target
            ' namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to bytes once and then compared with each
                    ' candidate schema written the same way.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the second buffer so each candidate is written from an empty
                        ' stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate whose serialized length differs is skipped without comparing
                        ' any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Bytes are read in pairs until the first stream ends or a pair
                            ' differs. For two identical 4,000-byte streams, the loop stops with
                            ' s1.Position at 4,000.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of the first stream counts as a match. The type is
                            ' returned without adding a second copy of the schema to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try block, including the early Return, so both
                    ' streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, and the dataset
            ' schema is then added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProjectPeriodMatzDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The parameterless form passes False, so the table is built without InitExpressions being
        ''' called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            ' The same setup order as ProjectPeriodDistribDataTable: set the name, then build the
            ' columns inside a BeginInit/EndInit bracket.
            MyBase.New
            Me.TableName = "ProjectPeriodMatz"
            Me.BeginInit
            Me.InitClass
            ' InitExpressions is called after InitClass, once the columns exist, and before
            ' EndInit closes the initialization.
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
    End Class
    
End Class
