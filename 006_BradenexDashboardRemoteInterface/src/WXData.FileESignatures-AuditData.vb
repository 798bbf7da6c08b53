' Defines a strongly typed table whose rows are keyed by a Guid and tied to a FileKey, each
' holding anchor text and offsets, tab text, a tab order, a page number and x/y positions, plus
' the opening members of an AuditData table. Column accessors return cached DataColumn fields:
' InitClass creates them on a fresh table, and InitVars rebinds them by name after Clone or
' deserialization, so the two must use the same names. The row-event overrides run the base
' handler first and then raise a typed event. GetTypedTableSchema supplies the XML schema type for
' serialization and adds the dataset schema to the schema set only when no byte-identical copy is
' already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Partial Public Class WXData
    Inherits DataSet
    
    Partial Public Class FileESignaturesDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each ...Column property returns a field set by InitClass or InitVars, so it is Nothing
        ''' on an instance where neither has run. Holding the DataColumn lets callers index rows
        ''' without a name lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnchorCSColumn() As DataColumn
            Get
                Return Me.columnAnchorCS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnchorWWColumn() As DataColumn
            Get
                Return Me.columnAnchorWW
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnchorOptionalColumn() As DataColumn
            Get
                Return Me.columnAnchorOptional
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TabNameColumn() As DataColumn
            Get
                Return Me.columnTabName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TabLabelColumn() As DataColumn
            Get
                Return Me.columnTabLabel
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TabNoteColumn() As DataColumn
            Get
                Return Me.columnTabNote
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TabOrderColumn() As DataColumn
            Get
                Return Me.columnTabOrder
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PageNumberColumn() As DataColumn
            Get
                Return Me.columnPageNumber
            End Get
        End Property
        
        ''' <summary>
        ''' xPosition is declared non-null in InitClass, but yPosition is not, so yPosition may hold
        ''' DBNull while xPosition may not.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property xPositionColumn() As DataColumn
            Get
                Return Me.columnxPosition
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yPositionColumn() As DataColumn
            Get
                Return Me.columnyPosition
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsOptionalColumn() As DataColumn
            Get
                Return Me.columnIsOptional
            End Get
        End Property
        
        ''' <summary>
        ''' UpdateTS is a byte-array column marked ReadOnly in InitClass, so its value cannot be
        ''' changed once a row has been added to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows in the Deleted state until changes are accepted, so this can
        ''' exceed the number of live rows.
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
        ''' The cast succeeds because NewRowFromBuilder creates every row as a FileESignaturesRow.
        ''' An index outside 0 to Count - 1 throws from Rows(index).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FileESignaturesRow
            Get
                Return CType(Me.Rows(index),FileESignaturesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised only by the OnRow... overrides below, each after the
        ''' matching base DataTable event has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileESignaturesRowChanging As FileESignaturesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileESignaturesRowChanged As FileESignaturesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileESignaturesRowDeleting As FileESignaturesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileESignaturesRowDeleted As FileESignaturesRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow or NewFileESignaturesRow. Adding a row that
        ''' already belongs to a table throws, and the unique key on eSignTabKey is checked here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFileESignaturesRow(ByVal row As FileESignaturesRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFileESignaturesRow( _
                    ByVal eSignTabKey As Guid,  _
                    ByVal FileKey As Guid,  _
                    ByVal ForResponsibility As Guid,  _
                    ByVal ESignFieldType As String,  _
                    ByVal AnchorString As String,  _
                    ByVal AnchorXOffset As Short,  _
                    ByVal AnchorYOffset As Short,  _
                    ByVal AnchorCS As Boolean,  _
                    ByVal AnchorWW As Boolean,  _
                    ByVal AnchorOptional As Boolean,  _
                    ByVal TabName As String,  _
                    ByVal TabLabel As String,  _
                    ByVal TabNote As String,  _
                    ByVal TabOrder As Short,  _
                    ByVal PageNumber As Short,  _
                    ByVal xPosition As Short,  _
                    ByVal yPosition As Short,  _
                    ByVal IsOptional As Boolean,  _
                    ByVal UpdateTS() As Byte) As FileESignaturesRow
            ' NewRow fills the column defaults first, such as "Signature" for ESignFieldType and
            ' False for the three anchor flags. ItemArray then overwrites every column by
            ' position.
            Dim rowFileESignaturesRow As FileESignaturesRow = CType(Me.NewRow,FileESignaturesRow)
            ' The 19 values must follow the order in which InitClass adds the 19 columns, because
            ' ItemArray assigns by ordinal. For example, the eighth value, AnchorCS, lands in
            ' ordinal 7, which is the AnchorCS column. Reordering parameters or columns without
            ' the other would put values in the wrong column or fail on type conversion.
            Dim columnValuesArray() As Object = New Object() {eSignTabKey, FileKey, ForResponsibility, ESignFieldType, AnchorString, AnchorXOffset, AnchorYOffset, AnchorCS, AnchorWW, AnchorOptional, TabName, TabLabel, TabNote, TabOrder, PageNumber, xPosition, yPosition, IsOptional, UpdateTS}
            ' Assignment checks column types and MaxLength. For example, a 51-character TabName
            ' exceeds its limit of 50 and throws before the row is added.
            rowFileESignaturesRow.ItemArray = columnValuesArray
            ' Adding enforces the constraints: a duplicate eSignTabKey throws a
            ' ConstraintException, and a missing value in a non-null column such as FileKey throws
            ' a NoNullAllowedException.
            Me.Rows.Add(rowFileESignaturesRow)
            Return rowFileESignaturesRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByeSignTabKey(ByVal eSignTabKey As Guid) As FileESignaturesRow
            ' Rows.Find works only because Constraint1 makes eSignTabKey the primary key. It
            ' returns Nothing when no row has the given key.
            Return CType(Me.Rows.Find(New Object() {eSignTabKey}),FileESignaturesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields rows typed as Object, so callers iterating with For Each must
            ' cast to FileESignaturesRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ' then points the cached column fields at the clone's own columns; without it, the
            ' clone's accessors would not refer to its columns.
            Dim cln As FileESignaturesDataTable = CType(MyBase.Clone,FileESignaturesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this during Clone and Copy, so the copy is this typed table
            ' rather than a plain DataTable.
            Return New FileESignaturesDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name, and Columns(name) returns Nothing for a name that is not
            ' present. A column renamed in InitClass but not here leaves its field, and its
            ' accessor, Nothing after Clone or deserialization.
            Me.columneSignTabKey = MyBase.Columns("eSignTabKey")
            Me.columnFileKey = MyBase.Columns("FileKey")
            Me.columnForResponsibility = MyBase.Columns("ForResponsibility")
            Me.columnESignFieldType = MyBase.Columns("ESignFieldType")
            Me.columnAnchorString = MyBase.Columns("AnchorString")
            Me.columnAnchorXOffset = MyBase.Columns("AnchorXOffset")
            Me.columnAnchorYOffset = MyBase.Columns("AnchorYOffset")
            Me.columnAnchorCS = MyBase.Columns("AnchorCS")
            Me.columnAnchorWW = MyBase.Columns("AnchorWW")
            Me.columnAnchorOptional = MyBase.Columns("AnchorOptional")
            Me.columnTabName = MyBase.Columns("TabName")
            Me.columnTabLabel = MyBase.Columns("TabLabel")
            Me.columnTabNote = MyBase.Columns("TabNote")
            Me.columnTabOrder = MyBase.Columns("TabOrder")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnxPosition = MyBase.Columns("xPosition")
            Me.columnyPosition = MyBase.Columns("yPosition")
            Me.columnIsOptional = MyBase.Columns("IsOptional")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of Columns.Add calls fixes each column's ordinal, which
            ' AddFileESignaturesRow relies on when it builds its value array.
            Me.columneSignTabKey = New DataColumn("eSignTabKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneSignTabKey)
            Me.columnFileKey = New DataColumn("FileKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileKey)
            Me.columnForResponsibility = New DataColumn("ForResponsibility", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForResponsibility)
            Me.columnESignFieldType = New DataColumn("ESignFieldType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESignFieldType)
            Me.columnAnchorString = New DataColumn("AnchorString", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnchorString)
            Me.columnAnchorXOffset = New DataColumn("AnchorXOffset", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnchorXOffset)
            Me.columnAnchorYOffset = New DataColumn("AnchorYOffset", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnchorYOffset)
            Me.columnAnchorCS = New DataColumn("AnchorCS", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnchorCS)
            Me.columnAnchorWW = New DataColumn("AnchorWW", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnchorWW)
            Me.columnAnchorOptional = New DataColumn("AnchorOptional", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnchorOptional)
            Me.columnTabName = New DataColumn("TabName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabName)
            Me.columnTabLabel = New DataColumn("TabLabel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabLabel)
            Me.columnTabNote = New DataColumn("TabNote", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabNote)
            Me.columnTabOrder = New DataColumn("TabOrder", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabOrder)
            Me.columnPageNumber = New DataColumn("PageNumber", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNumber)
            Me.columnxPosition = New DataColumn("xPosition", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxPosition)
            Me.columnyPosition = New DataColumn("yPosition", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyPosition)
            Me.columnIsOptional = New DataColumn("IsOptional", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOptional)
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The final argument True makes this unique constraint the table's primary key, which
            ' is what FindByeSignTabKey searches.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columneSignTabKey}, true))
            Me.columneSignTabKey.AllowDBNull = false
            Me.columneSignTabKey.Unique = true
            Me.columnFileKey.AllowDBNull = false
            Me.columnESignFieldType.AllowDBNull = false
            ' The default applies only when a row is created with NewRow and the column is never
            ' set. For example, NewFileESignaturesRow followed by AddFileESignaturesRow(row)
            ' stores "Signature".
            Me.columnESignFieldType.DefaultValue = CType("Signature",String)
            ' A string longer than 16 characters assigned to ESignFieldType throws at assignment
            ' and is not truncated. The other MaxLength values below behave the same way.
            Me.columnESignFieldType.MaxLength = 16
            Me.columnAnchorString.MaxLength = 500
            Me.columnAnchorCS.AllowDBNull = false
            Me.columnAnchorCS.DefaultValue = CType(false,Boolean)
            Me.columnAnchorWW.AllowDBNull = false
            Me.columnAnchorWW.DefaultValue = CType(false,Boolean)
            Me.columnAnchorOptional.AllowDBNull = false
            Me.columnAnchorOptional.DefaultValue = CType(false,Boolean)
            Me.columnTabName.MaxLength = 50
            Me.columnTabLabel.MaxLength = 500
            Me.columnTabNote.MaxLength = 250
            ' TabOrder, PageNumber, xPosition and IsOptional must be set on every row. Of the
            ' Int16 columns, AnchorXOffset, AnchorYOffset and yPosition may stay DBNull.
            Me.columnTabOrder.AllowDBNull = false
            Me.columnPageNumber.AllowDBNull = false
            Me.columnxPosition.AllowDBNull = false
            Me.columnIsOptional.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFileESignaturesRow() As FileESignaturesRow
            ' The row is detached and has only its defaults. It joins the table and is checked
            ' against the constraints only when passed to AddFileESignaturesRow.
            Return CType(Me.NewRow,FileESignaturesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates goes through here, which is why the casts in Item and in
            ' the event overrides succeed.
            Return New FileESignaturesRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table uses, so it matches
            ' NewRowFromBuilder.
            Return GetType(FileESignaturesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so plain RowChanged handlers see the change before typed
            ' handlers. The Nothing check on the event's backing delegate skips building the event
            ' argument when nobody has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.FileESignaturesRowChangedEvent) Is Nothing) Then
                RaiseEvent FileESignaturesRowChanged(Me, New FileESignaturesRowChangeEvent(CType(e.Row,FileESignaturesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Handlers of the typed Changing event run after base RowChanging handlers and before
            ' the change is committed, so an exception thrown here aborts the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.FileESignaturesRowChangingEvent) Is Nothing) Then
                RaiseEvent FileESignaturesRowChanging(Me, New FileESignaturesRowChangeEvent(CType(e.Row,FileESignaturesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' At this point the row is already in the Deleted state, so typed handlers cannot read
            ' its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FileESignaturesRowDeletedEvent) Is Nothing) Then
                RaiseEvent FileESignaturesRowDeleted(Me, New FileESignaturesRowChangeEvent(CType(e.Row,FileESignaturesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FileESignaturesRowDeletingEvent) Is Nothing) Then
                RaiseEvent FileESignaturesRowDeleting(Me, New FileESignaturesRowChangeEvent(CType(e.Row,FileESignaturesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFileESignaturesRow(ByVal row As FileESignaturesRow)
            ' Rows.Remove drops the row at once instead of marking it Deleted as DataRow.Delete
            ' would, so no pending deletion remains for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds a type whose content is any number of elements from the XML Schema namespace,
            ' followed by one required diffgram element. Two fixed attributes name the dataset
            ' namespace and this table type.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            ' A throwaway WXData instance is created only to read its Namespace and serializable
            ' schema.
            Dim ds As WXData = New WXData
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FileESignaturesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the same target namespace, each is written
            ' out and compared byte by byte with this dataset's schema. The type is returned
            ' without adding anything if an identical one is found.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream
                Dim s2 As MemoryStream = New MemoryStream
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reused across candidates, so it is truncated before each write. s1
                        ' holds this dataset's schema, written once.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a quick precondition. For example, outputs of 100 and
                        ' 101 bytes are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Bytes are read in lockstep until s1 is exhausted or a pair differs.
                            ' For two identical 100-byte outputs, the loop ends with s1.Position
                            ' at 100.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. Returning inside the Try
                            ' still runs the Finally block, which closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every path out of the Try, including the early
                    ' Return and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no stored schema matches byte for byte, so
            ' the dataset schema is added to the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AuditDataDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the columns and constraints it sets up
            ' are applied as one initialization.
            MyBase.New
            Me.TableName = "AuditData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ' Namespace are copied only when they differ from the owning DataSet's, so matching
            ' values keep following the DataSet. table.DataSet must not be Nothing, or these
            ' comparisons throw.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the cached column fields to them by name, which the accessors below depend on.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' As in the table above, each accessor returns its cached column field, which stays
        ''' Nothing until InitClass or InitVars has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TableIDColumn() As DataColumn
            Get
                Return Me.columnTableID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColIDColumn() As DataColumn
            Get
                Return Me.columnColID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeyValueColumn() As DataColumn
            Get
                Return Me.columnKeyValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserKeyColumn() As DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChangeWhenColumn() As DataColumn
            Get
                Return Me.columnChangeWhen
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriorValueColumn() As DataColumn
            Get
                Return Me.columnPriorValue
            End Get
        End Property
        
    End Class
    
End Class
