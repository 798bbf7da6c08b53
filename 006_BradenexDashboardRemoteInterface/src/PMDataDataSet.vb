' Option Strict Off lets the casts below, such as CType(e.Row, FilterItemRow), compile without
' explicit conversion checks. Two typed tables nested in the PMData DataSet are defined here.
' FilterItemDataTable holds 24 columns keyed by FilterKey plus ItemName. Rows are created through
' NewRowFromBuilder, filled by position through ItemArray, found by that composite key, and their
' change events are re-raised as typed events. Its cached column fields are set by InitClass and
' re-bound by InitVars after cloning, so the two must agree on column names. GetTypedTableSchema
' builds the XML schema type used for serialization. It registers the PMData schema in the
' caller's set only when no byte-identical copy is already there. BillablePCOListDataTable shows
' three constructors: a new empty table, a copy of another table's settings, and a deserialized
' table, plus its column accessors.
Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FilterItemDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references let the typed accessors skip a lookup by name. Each one is
        ''' Nothing until InitClass creates the column or InitVars finds it again. FilterKey and
        ''' ItemName together form the table's unique primary key.
        ''' </summary>
        Private columnFilterKey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ItemSeq is typed Long, so values must be whole numbers within Int64 range when written.
        ''' </summary>
        Private columnItemSeq As Global.System.Data.DataColumn
        
        Private columnItemName As Global.System.Data.DataColumn
        
        Private columnItemType As Global.System.Data.DataColumn
        
        Private columnItemValueType As Global.System.Data.DataColumn
        
        Private columnLabel As Global.System.Data.DataColumn
        
        Private columnDataMember As Global.System.Data.DataColumn
        
        Private columnRowFilter As Global.System.Data.DataColumn
        
        Private columnRowSort As Global.System.Data.DataColumn
        
        Private columnLookupKey As Global.System.Data.DataColumn
        
        Private columnValidateKey As Global.System.Data.DataColumn
        
        Private columnAltValidateKey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MaxLength is typed Long, like ItemSeq. Width, further down, is a String column, so
        ''' numeric use of Width needs a conversion.
        ''' </summary>
        Private columnMaxLength As Global.System.Data.DataColumn
        
        Private columnPrimaryFilter As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Active, Enabled and IsOptional are the table's only Boolean columns.
        ''' </summary>
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnEnabled As Global.System.Data.DataColumn
        
        Private columnDataTextField As Global.System.Data.DataColumn
        
        Private columnDataValueField As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnIsOptional As Global.System.Data.DataColumn
        
        Private columnDefaultValue As Global.System.Data.DataColumn
        
        Private columnAttributeName As Global.System.Data.DataColumn
        
        Private columnAttributeValue As Global.System.Data.DataColumn
        
        Private columnTextFormat As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each column accessor returns the cached field, so it reflects whatever InitClass or the
        ''' last InitVars call bound, not a fresh lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTextFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTextField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataValueFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataValueField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsOptionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOptional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttributeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttributeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttributeValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttributeValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TextFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextFormat
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. The value is Rows.Count,
        ''' which still includes rows marked Deleted until AcceptChanges removes them.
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
        ''' The index is zero-based and passed straight to Rows, so an index outside 0 to Count-1
        ''' throws. The cast holds because NewRowFromBuilder makes every row this table creates a
        ''' FilterItemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FilterItemRow
            Get
                Return CType(Me.Rows(index),FilterItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each after the base
        ''' DataTable handler has run, and carry the row already cast to FilterItemRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FilterItemRowChanging As FilterItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FilterItemRowChanged As FilterItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FilterItemRowDeleting As FilterItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FilterItemRowDeleted As FilterItemRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewFilterItemRow and must not already belong to a table.
        ''' Rows.Add throws on a duplicate FilterKey and ItemName pair, or on a null in either key
        ''' column, and in that case the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFilterItemRow(ByVal row As FilterItemRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned by position, so the parameter order must match the column order in
        ''' InitClass. For example, ItemSeq is second and lands in column index 1. Reordering either
        ''' list would put values in the wrong columns or fail on type conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFilterItemRow( _
                    ByVal FilterKey As String,  _
                    ByVal ItemSeq As Long,  _
                    ByVal ItemName As String,  _
                    ByVal ItemType As String,  _
                    ByVal ItemValueType As String,  _
                    ByVal Label As String,  _
                    ByVal DataMember As String,  _
                    ByVal RowFilter As String,  _
                    ByVal RowSort As String,  _
                    ByVal LookupKey As String,  _
                    ByVal ValidateKey As String,  _
                    ByVal AltValidateKey As String,  _
                    ByVal MaxLength As Long,  _
                    ByVal PrimaryFilter As String,  _
                    ByVal Active As Boolean,  _
                    ByVal Enabled As Boolean,  _
                    ByVal DataTextField As String,  _
                    ByVal DataValueField As String,  _
                    ByVal Width As String,  _
                    ByVal IsOptional As Boolean,  _
                    ByVal DefaultValue As String,  _
                    ByVal AttributeName As String,  _
                    ByVal AttributeValue As String,  _
                    ByVal TextFormat As String) As FilterItemRow
            ' NewRow goes through NewRowFromBuilder, so the detached row is a FilterItemRow with
            ' the table's schema but no place in Rows yet.
            Dim rowFilterItemRow As FilterItemRow = CType(Me.NewRow,FilterItemRow)
            ' The array holds 24 values, one per column. The Long and Boolean arguments are boxed
            ' and stored in their matching typed columns.
            Dim columnValuesArray() As Object = New Object() {FilterKey, ItemSeq, ItemName, ItemType, ItemValueType, Label, DataMember, RowFilter, RowSort, LookupKey, ValidateKey, AltValidateKey, MaxLength, PrimaryFilter, Active, Enabled, DataTextField, DataValueField, Width, IsOptional, DefaultValue, AttributeName, AttributeValue, TextFormat}
            ' Setting ItemArray on the detached row converts each value to its column type. The
            ' unique key is checked only when the row is added on the next line.
            rowFilterItemRow.ItemArray = columnValuesArray
            ' The unique constraint on FilterKey and ItemName is enforced here. A duplicate pair
            ' throws, and no row is returned.
            Me.Rows.Add(rowFilterItemRow)
            Return rowFilterItemRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that InitClass sets through the UniqueConstraint. Key
        ''' values must be given in key order: FilterKey first, then ItemName. Nothing is returned
        ''' when no row matches. String matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFilterKeyItemName(ByVal FilterKey As String, ByVal ItemName As String) As FilterItemRow
            Return CType(Me.Rows.Find(New Object() {FilterKey, ItemName}),FilterItemRow)
        End Function
        
        ''' <summary>
        ''' Returning the Rows enumerator lets For Each loop over the table directly. Each item is a
        ''' DataRow that can be cast to FilterItemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a fresh instance made by CreateInstance, but it
        ''' does not set this class's cached column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FilterItemDataTable = CType(MyBase.Clone,FilterItemDataTable)
            ' Without InitVars, the clone's column accessors would stay Nothing. InitVars binds
            ' them to the clone's own columns by name.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable operations such as Clone call this override, so they produce a
        ''' FilterItemDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FilterItemDataTable()
        End Function
        
        ''' <summary>
        ''' Fields are re-bound by looking up each column name, and the names must match those in
        ''' InitClass exactly. A name that is not found leaves its field Nothing rather than
        ''' throwing, so a mismatch only shows up when that accessor is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFilterKey = MyBase.Columns("FilterKey")
            Me.columnItemSeq = MyBase.Columns("ItemSeq")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnItemValueType = MyBase.Columns("ItemValueType")
            Me.columnLabel = MyBase.Columns("Label")
            Me.columnDataMember = MyBase.Columns("DataMember")
            Me.columnRowFilter = MyBase.Columns("RowFilter")
            Me.columnRowSort = MyBase.Columns("RowSort")
            Me.columnLookupKey = MyBase.Columns("LookupKey")
            Me.columnValidateKey = MyBase.Columns("ValidateKey")
            Me.columnAltValidateKey = MyBase.Columns("AltValidateKey")
            Me.columnMaxLength = MyBase.Columns("MaxLength")
            Me.columnPrimaryFilter = MyBase.Columns("PrimaryFilter")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnEnabled = MyBase.Columns("Enabled")
            Me.columnDataTextField = MyBase.Columns("DataTextField")
            Me.columnDataValueField = MyBase.Columns("DataValueField")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnIsOptional = MyBase.Columns("IsOptional")
            Me.columnDefaultValue = MyBase.Columns("DefaultValue")
            Me.columnAttributeName = MyBase.Columns("AttributeName")
            Me.columnAttributeValue = MyBase.Columns("AttributeValue")
            Me.columnTextFormat = MyBase.Columns("TextFormat")
        End Sub
        
        ''' <summary>
        ''' Column order here sets the ItemArray positions used by AddFilterItemRow: index 0 is
        ''' FilterKey, 1 is ItemSeq, 2 is ItemName, through 23 for TextFormat. MappingType.Element
        ''' writes each column as a child element when the table is serialized to XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFilterKey = New Global.System.Data.DataColumn("FilterKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterKey)
            Me.columnItemSeq = New Global.System.Data.DataColumn("ItemSeq", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemSeq)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnItemValueType = New Global.System.Data.DataColumn("ItemValueType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemValueType)
            Me.columnLabel = New Global.System.Data.DataColumn("Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel)
            Me.columnDataMember = New Global.System.Data.DataColumn("DataMember", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataMember)
            Me.columnRowFilter = New Global.System.Data.DataColumn("RowFilter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowFilter)
            Me.columnRowSort = New Global.System.Data.DataColumn("RowSort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowSort)
            Me.columnLookupKey = New Global.System.Data.DataColumn("LookupKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLookupKey)
            Me.columnValidateKey = New Global.System.Data.DataColumn("ValidateKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidateKey)
            Me.columnAltValidateKey = New Global.System.Data.DataColumn("AltValidateKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltValidateKey)
            Me.columnMaxLength = New Global.System.Data.DataColumn("MaxLength", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxLength)
            Me.columnPrimaryFilter = New Global.System.Data.DataColumn("PrimaryFilter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryFilter)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnEnabled = New Global.System.Data.DataColumn("Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled)
            Me.columnDataTextField = New Global.System.Data.DataColumn("DataTextField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTextField)
            Me.columnDataValueField = New Global.System.Data.DataColumn("DataValueField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataValueField)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnIsOptional = New Global.System.Data.DataColumn("IsOptional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOptional)
            Me.columnDefaultValue = New Global.System.Data.DataColumn("DefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultValue)
            Me.columnAttributeName = New Global.System.Data.DataColumn("AttributeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributeName)
            Me.columnAttributeValue = New Global.System.Data.DataColumn("AttributeValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributeValue)
            Me.columnTextFormat = New Global.System.Data.DataColumn("TextFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextFormat)
            ' Passing true makes this constraint the table's PrimaryKey, which Rows.Find relies
            ' on. For example, adding "A","x" twice throws, while "A","x" and "A","y" may both
            ' exist.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("FilterItemKey", New Global.System.Data.DataColumn() {Me.columnFilterKey, Me.columnItemName}, true))
            ' Both key columns reject DBNull, so every row needs a FilterKey and an ItemName
            ' before it can be added.
            Me.columnFilterKey.AllowDBNull = false
            Me.columnItemName.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The row is detached. It is not counted, enumerated or found by FindByFilterKeyItemName
        ''' until it is passed to AddFilterItemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFilterItemRow() As FilterItemRow
            Return CType(Me.NewRow,FilterItemRow)
        End Function
        
        ''' <summary>
        ''' Base NewRow calls this override, which makes every row this table creates a
        ''' FilterItemRow. The casts elsewhere in this class depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FilterItemRow(builder)
        End Function
        
        ''' <summary>
        ''' This tells the base table which row class it holds, and it must stay consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FilterItemRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so the plain RowChanged event fires before the typed one.
        ''' Checking the event's backing delegate for Nothing avoids building event arguments when
        ''' no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FilterItemRowChangedEvent) Is Nothing) Then
                RaiseEvent FilterItemRowChanged(Me, New FilterItemRowChangeEvent(CType(e.Row,FilterItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing is raised before the change is committed. An exception thrown from a handler
        ''' propagates back to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FilterItemRowChangingEvent) Is Nothing) Then
                RaiseEvent FilterItemRowChanging(Me, New FilterItemRowChangeEvent(CType(e.Row,FilterItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted is raised after the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FilterItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent FilterItemRowDeleted(Me, New FilterItemRowChangeEvent(CType(e.Row,FilterItemRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting is raised before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FilterItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent FilterItemRowDeleting(Me, New FilterItemRowChangeEvent(CType(e.Row,FilterItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFilterItemRow(ByVal row As FilterItemRow)
            ' Rows.Remove deletes the row and accepts that deletion at once. The row leaves the
            ' table instead of staying in the Deleted state, so no pending delete remains for a
            ' later update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The method supplies the XML schema type for this table. That type is a sequence with an
        ''' optional, unbounded lax wildcard in the XML Schema namespace, followed by a required lax
        ''' wildcard in the DataSet diffgram namespace. It also carries two fixed attributes naming
        ''' the DataSet namespace and this table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A temporary PMData instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As PMData = New PMData()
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
            attribute2.FixedValue = "FilterItemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's full schema is added to the caller's set at most once per identical
            ' copy. Candidates are compared by their serialized bytes, not by object identity.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and then reused as the reference for every candidate
                    ' under the same target namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each candidate is written keeps bytes from an
                        ' earlier, longer schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap pre-check. Byte comparison runs only when the
                        ' sizes already match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first mismatch. Both
                            ' ReadByte calls advance their streams, so the positions stay aligned.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched. For example, two
                            ' identical 5-byte schemas end with Position 5, and the existing
                            ' schema is kept. A mismatch at the third byte stops with Position 3,
                            ' and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return of a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached only when the target namespace is absent or no candidate
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BillablePCOListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so column and constraint setup is applied as
        ''' one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BillablePCOList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Only table-level settings are copied here; columns and rows are not. The source table
        ''' must belong to a DataSet, because its DataSet's properties are read for comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting the value from whichever
            ' DataSet it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is the culture name, rather than by
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not compared
            ' against DataSet values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and data from the serialized info. InitVars must
        ''' then bind the cached column fields to those restored columns, or every accessor would
        ''' return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the FilterItem accessors, these return the cached column fields that InitClass or
        ''' InitVars set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocMasterKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocMasterKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceDocNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SignoffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignoff
            End Get
        End Property
        
        ''' <summary>
        ''' The accessor keeps the lower-case column name closed as it stands. Lookups by name in
        ''' InitVars must use the same spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property closedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclosed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CWRetentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCWRetention
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMRetentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMRetention
            End Get
        End Property
        
        ''' <summary>
        ''' TotalRevenueAmount and TotalUnits are exposed as columns only here. Their types come
        ''' from this table's schema setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalRevenueAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRevenueAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUnits
            End Get
        End Property
        
    End Class
    
End Class
