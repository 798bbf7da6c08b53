' Describes two tables of the LVData DataSet: PartConfig, with 33 typed columns keyed by a unique,
' non-null Guid, and RuleItemValidationIssue, with three columns. InitClass builds columns and
' constraints for a fresh table, while InitVars only looks up existing columns by name into the
' fields, so it must follow any path that makes columns without InitClass, such as Clone or
' deserialization. NewRow reaches NewRowFromBuilder and so yields typed rows that the add, find
' and indexer members can cast. Base row events are relayed as typed events, and
' GetTypedTableSchema registers the DataSet schema for XML serialization.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PartConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Adds a row already made by NewPartConfigRow; Rows.Add throws if the row belongs to
        ''' another table, if its PartConfigKey repeats one already present, or if a non-nullable
        ''' column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPartConfigRow(ByVal row As PartConfigRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call from one argument per column; the Boolean and Short
        ''' arguments are value types, so the non-nullable RequiredBefore, IsReadOnly, Active,
        ''' Visible and IsDistributed columns always get a value here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPartConfigRow( _
                    ByVal PartConfigKey As System.Guid,  _
                    ByVal PartName As String,  _
                    ByVal ItemName As String,  _
                    ByVal DocTypeKey As System.Guid,  _
                    ByVal UCFunctionKey As System.Guid,  _
                    ByVal Container As String,  _
                    ByVal Filter As String,  _
                    ByVal Label As String,  _
                    ByVal LookupName As String,  _
                    ByVal DisplayFormat As String,  _
                    ByVal AuxData As String,  _
                    ByVal TipText As String,  _
                    ByVal HelpText As String,  _
                    ByVal LimitTo As Short,  _
                    ByVal SeqData As Short,  _
                    ByVal RequiredBefore As Short,  _
                    ByVal IsReadOnly As Boolean,  _
                    ByVal Active As Boolean,  _
                    ByVal Visible As Boolean,  _
                    ByVal IsDistributed As Boolean,  _
                    ByVal UpdateTS() As Byte,  _
                    ByVal CSS As String,  _
                    ByVal DV As String,  _
                    ByVal DependsOn As String,  _
                    ByVal HTML As String,  _
                    ByVal Overlay As String,  _
                    ByVal ShownWhen As String,  _
                    ByVal SortHint As String,  _
                    ByVal ValidateAgainst As String,  _
                    ByVal ValidateTextAgainst As String,  _
                    ByVal ValidationMax As String,  _
                    ByVal ValidationMin As String,  _
                    ByVal ValidationMode As String) As PartConfigRow
            ' NewRow routes through NewRowFromBuilder, so the object really is a PartConfigRow and
            ' this cast cannot fail; the row is still detached until Rows.Add below.
            Dim rowPartConfigRow As PartConfigRow = CType(Me.NewRow,PartConfigRow)
            ' Positional: element 0 goes to PartConfigKey and element 32 to ValidationMode,
            ' matching the 33 columns in the order InitClass adds them, so reordering either side
            ' silently stores values in the wrong columns or fails on a type mismatch.
            Dim columnValuesArray() As Object = New Object() {PartConfigKey, PartName, ItemName, DocTypeKey, UCFunctionKey, Container, Filter, Label, LookupName, DisplayFormat, AuxData, TipText, HelpText, LimitTo, SeqData, RequiredBefore, IsReadOnly, Active, Visible, IsDistributed, UpdateTS, CSS, DV, DependsOn, HTML, Overlay, ShownWhen, SortHint, ValidateAgainst, ValidateTextAgainst, ValidationMax, ValidationMin, ValidationMode}
            ' Values are set while the row is still detached, which lets the read-only columns
            ' from UpdateTS onward receive their initial values before the row joins the table.
            rowPartConfigRow.ItemArray = columnValuesArray
            ' Constraint checks run here: a second row with the same PartConfigKey raises a
            ' ConstraintException and nothing is added.
            Me.Rows.Add(rowPartConfigRow)
            Return rowPartConfigRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because the UniqueConstraint in InitClass is created as the primary key
        ''' on PartConfigKey; when no row has the key, Find gives Nothing and the cast passes
        ''' Nothing back to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPartConfigKey(ByVal PartConfigKey As System.Guid) As PartConfigRow
            Return CType(Me.Rows.Find(New Object() {PartConfigKey}),PartConfigRow)
        End Function
        
        ''' <summary>
        ''' Yields the table's rows as plain objects; callers can cast each to PartConfigRow because
        ''' every row of this table comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance; InitVars then
        ''' points the column fields at the clone's own columns, so typed accessors on the clone
        ''' never read the source table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PartConfigDataTable = CType(MyBase.Clone,PartConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone and Copy create a PartConfigDataTable rather than a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PartConfigDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field to the column of the same name already in Columns; a missing
        ''' name yields Nothing, so any column renamed in InitClass must be renamed here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPartConfigKey = MyBase.Columns("PartConfigKey")
            Me.columnPartName = MyBase.Columns("PartName")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnDocTypeKey = MyBase.Columns("DocTypeKey")
            Me.columnUCFunctionKey = MyBase.Columns("UCFunctionKey")
            Me.columnContainer = MyBase.Columns("Container")
            Me.columnFilter = MyBase.Columns("Filter")
            Me.columnLabel = MyBase.Columns("Label")
            Me.columnLookupName = MyBase.Columns("LookupName")
            Me.columnDisplayFormat = MyBase.Columns("DisplayFormat")
            Me.columnAuxData = MyBase.Columns("AuxData")
            Me.columnTipText = MyBase.Columns("TipText")
            Me.columnHelpText = MyBase.Columns("HelpText")
            Me.columnLimitTo = MyBase.Columns("LimitTo")
            Me.columnSeqData = MyBase.Columns("SeqData")
            Me.columnRequiredBefore = MyBase.Columns("RequiredBefore")
            Me.columnIsReadOnly = MyBase.Columns("IsReadOnly")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnVisible = MyBase.Columns("Visible")
            Me.columnIsDistributed = MyBase.Columns("IsDistributed")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnCSS = MyBase.Columns("CSS")
            Me.columnDV = MyBase.Columns("DV")
            Me.columnDependsOn = MyBase.Columns("DependsOn")
            Me.columnHTML = MyBase.Columns("HTML")
            Me.columnOverlay = MyBase.Columns("Overlay")
            Me.columnShownWhen = MyBase.Columns("ShownWhen")
            Me.columnSortHint = MyBase.Columns("SortHint")
            Me.columnValidateAgainst = MyBase.Columns("ValidateAgainst")
            Me.columnValidateTextAgainst = MyBase.Columns("ValidateTextAgainst")
            Me.columnValidationMax = MyBase.Columns("ValidationMax")
            Me.columnValidationMin = MyBase.Columns("ValidationMin")
            Me.columnValidationMode = MyBase.Columns("ValidationMode")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in a fixed order that AddPartConfigRow relies on, then applies the
        ''' key, nullability, caption and read-only rules; all columns map as XML elements and none
        ''' sets a default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Guid key column; InitVars and FindByPartConfigKey both depend on this exact name.
            Me.columnPartConfigKey = New Global.System.Data.DataColumn("PartConfigKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartConfigKey)
            Me.columnPartName = New Global.System.Data.DataColumn("PartName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartName)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnDocTypeKey = New Global.System.Data.DataColumn("DocTypeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeKey)
            Me.columnUCFunctionKey = New Global.System.Data.DataColumn("UCFunctionKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCFunctionKey)
            Me.columnContainer = New Global.System.Data.DataColumn("Container", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainer)
            Me.columnFilter = New Global.System.Data.DataColumn("Filter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilter)
            Me.columnLabel = New Global.System.Data.DataColumn("Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel)
            Me.columnLookupName = New Global.System.Data.DataColumn("LookupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLookupName)
            Me.columnDisplayFormat = New Global.System.Data.DataColumn("DisplayFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayFormat)
            Me.columnAuxData = New Global.System.Data.DataColumn("AuxData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxData)
            Me.columnTipText = New Global.System.Data.DataColumn("TipText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipText)
            Me.columnHelpText = New Global.System.Data.DataColumn("HelpText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHelpText)
            ' LimitTo, SeqData and RequiredBefore are Short, so values are limited to -32768
            ' through 32767 and larger numbers fail on assignment.
            Me.columnLimitTo = New Global.System.Data.DataColumn("LimitTo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitTo)
            Me.columnSeqData = New Global.System.Data.DataColumn("SeqData", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeqData)
            Me.columnRequiredBefore = New Global.System.Data.DataColumn("RequiredBefore", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequiredBefore)
            Me.columnIsReadOnly = New Global.System.Data.DataColumn("IsReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReadOnly)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnVisible = New Global.System.Data.DataColumn("Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisible)
            Me.columnIsDistributed = New Global.System.Data.DataColumn("IsDistributed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDistributed)
            ' Byte array column; it holds whatever array is passed and is made read-only below.
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnCSS = New Global.System.Data.DataColumn("CSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSS)
            Me.columnDV = New Global.System.Data.DataColumn("DV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDV)
            Me.columnDependsOn = New Global.System.Data.DataColumn("DependsOn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependsOn)
            Me.columnHTML = New Global.System.Data.DataColumn("HTML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTML)
            Me.columnOverlay = New Global.System.Data.DataColumn("Overlay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverlay)
            Me.columnShownWhen = New Global.System.Data.DataColumn("ShownWhen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShownWhen)
            Me.columnSortHint = New Global.System.Data.DataColumn("SortHint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortHint)
            Me.columnValidateAgainst = New Global.System.Data.DataColumn("ValidateAgainst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidateAgainst)
            Me.columnValidateTextAgainst = New Global.System.Data.DataColumn("ValidateTextAgainst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidateTextAgainst)
            Me.columnValidationMax = New Global.System.Data.DataColumn("ValidationMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationMax)
            Me.columnValidationMin = New Global.System.Data.DataColumn("ValidationMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationMin)
            Me.columnValidationMode = New Global.System.Data.DataColumn("ValidationMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationMode)
            ' The third argument makes this constraint the table's primary key, which is what
            ' Rows.Find needs; the two lines that follow set the same rules directly on the
            ' column.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey58", New Global.System.Data.DataColumn() {Me.columnPartConfigKey}, true))
            Me.columnPartConfigKey.AllowDBNull = false
            Me.columnPartConfigKey.Unique = true
            ' PartName must hold a value, although it is not part of the key.
            Me.columnPartName.AllowDBNull = false
            ' Captions change only display text; lookups such as InitVars use the column name, so
            ' two columns may share a caption without clashing.
            Me.columnContainer.Caption = "Filter"
            Me.columnLookupName.Caption = "Filter"
            Me.columnDisplayFormat.Caption = "Filter"
            Me.columnAuxData.Caption = "Aux"
            Me.columnTipText.Caption = "Tip"
            Me.columnHelpText.Caption = "Help"
            Me.columnLimitTo.Caption = "Limit"
            Me.columnSeqData.Caption = "Seq"
            ' Rows with DBNull in these non-nullable columns are rejected when added or changed.
            Me.columnRequiredBefore.AllowDBNull = false
            Me.columnIsReadOnly.AllowDBNull = false
            Me.columnIsReadOnly.Caption = "Read Only"
            Me.columnActive.AllowDBNull = false
            Me.columnVisible.AllowDBNull = false
            Me.columnIsDistributed.AllowDBNull = false
            Me.columnIsDistributed.Caption = "Active"
            ' Read-only columns accept values on a detached row, but changing them on a row
            ' already in the table raises a ReadOnlyException, so these thirteen columns stay
            ' fixed after AddPartConfigRow.
            Me.columnUpdateTS.ReadOnly = true
            Me.columnCSS.ReadOnly = true
            Me.columnDV.ReadOnly = true
            Me.columnDependsOn.ReadOnly = true
            Me.columnHTML.ReadOnly = true
            Me.columnOverlay.ReadOnly = true
            Me.columnShownWhen.ReadOnly = true
            Me.columnSortHint.ReadOnly = true
            Me.columnValidateAgainst.ReadOnly = true
            Me.columnValidateTextAgainst.ReadOnly = true
            Me.columnValidationMax.ReadOnly = true
            Me.columnValidationMin.ReadOnly = true
            Me.columnValidationMode.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with every column unset; fill the required columns before
        ''' passing it to AddPartConfigRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPartConfigRow() As PartConfigRow
            Return CType(Me.NewRow,PartConfigRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so every row made through this table is a PartConfigRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PartConfigRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PartConfigRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so listeners to the plain RowChanged event see the change
        ''' before listeners to the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Testing the event's backing field skips creating the event arguments when no handler
            ' is attached.
            If (Not (Me.PartConfigRowChangedEvent) Is Nothing) Then
                ' The cast succeeds because all rows here come from NewRowFromBuilder; e.Action
                ' tells the handler whether the row was added, changed, committed or rolled back.
                RaiseEvent PartConfigRowChanged(Me, New PartConfigRowChangeEvent(CType(e.Row,PartConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied, so a handler that throws stops it from being
            ' stored.
            MyBase.OnRowChanging(e)
            If (Not (Me.PartConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent PartConfigRowChanging(Me, New PartConfigRowChangeEvent(CType(e.Row,PartConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The same relay for deletions, following the base event.
            MyBase.OnRowDeleted(e)
            If (Not (Me.PartConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent PartConfigRowDeleted(Me, New PartConfigRowChangeEvent(CType(e.Row,PartConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a deletion takes effect, giving handlers the row while its current
            ' values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.PartConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent PartConfigRowDeleting(Me, New PartConfigRowChangeEvent(CType(e.Row,PartConfigRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts the row at once, so no deleted row remains for a later
        ''' update to send; use the row's Delete to keep that change pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePartConfigRow(ByVal row As PartConfigRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table: a sequence open to any XML Schema content
        ''' and one required diffgram element, plus fixed attributes naming the DataSet namespace
        ''' and this table's type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway LVData instance is made only to read its namespace and full schema.
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any number
            ' of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must occur at least once; its MaxOccurs keeps the default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PartConfigDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to xs at most once per identical content, so many tables
            ' that share it do not register copies.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this target namespace does the code compare
            ' contents; otherwise it goes straight to adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializing both schemas to bytes turns the equality test into a plain byte
                    ' compare.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so an earlier, longer
                        ' schema leaves no trailing bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal byte length can match; for example, 500 against
                        ' 480 bytes skips the compare at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams byte by byte and stops at the first difference
                            ' or when s1 is used up; with two 500 byte schemas differing at byte
                            ' 120, it stops with s1.Position at 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed even on an early return or an exception during
                    ' writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no stored schema matched byte for byte, including when the namespace
            ' was already present with different content.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RuleItemValidationIssueDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set when the table's schema is built and rebound by InitVars; the
        ''' typed properties below simply return them.
        ''' </summary>
        Private columnProblemIs As Global.System.Data.DataColumn
        
        Private columnRuleItemKey As Global.System.Data.DataColumn
        
        Private columnRuleItemValidationKey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the table finishes initialization only once
        ''' all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RuleItemValidationIssue"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from another table, but case sensitivity, locale and namespace only
        ''' where they differ from that table's DataSet, so values it inherited are left to be
        ''' inherited here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects for the same
            ' culture count as equal.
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
        ''' The base constructor restores schema and data from the serialized form; InitVars then
        ''' binds the column fields to those restored columns, because InitClass is not run on this
        ''' path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProblemIsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProblemIs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuleItemKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuleItemKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuleItemValidationKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuleItemValidationKey
            End Get
        End Property
        
        ''' <summary>
        ''' Same number as Rows.Count; Browsable(false) keeps it out of designer property lists.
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
        ''' Gives a typed row by position; an index outside 0 to Count - 1 makes Rows throw, as with
        ''' any DataRowCollection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RuleItemValidationIssueRow
            Get
                Return CType(Me.Rows(index),RuleItemValidationIssueRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed forms of the base row events; each carries the row already cast to
        ''' RuleItemValidationIssueRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleItemValidationIssueRowChanging As RuleItemValidationIssueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleItemValidationIssueRowChanged As RuleItemValidationIssueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleItemValidationIssueRowDeleting As RuleItemValidationIssueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleItemValidationIssueRowDeleted As RuleItemValidationIssueRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow; a row from another table or one already
        ''' added makes Rows.Add throw an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRuleItemValidationIssueRow(ByVal row As RuleItemValidationIssueRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
