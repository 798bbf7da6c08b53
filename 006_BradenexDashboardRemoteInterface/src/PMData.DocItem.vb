' Partial Public Class PMData adds members to its DocItemDataTable, a DataTable subclass that
' gives typed access to document item rows. InitVars resolves each column by name from the base
' Columns collection into a field, and the read-only column properties hand back those fields.
' AddDocItemRow either appends a prepared row or builds one from 61 positional values; the value
' list must line up with the table's column order. FindByDocItemKey, the Item indexer and
' GetEnumerator all read the same Rows collection. Clone and CreateInstance make a table copy
' produce a DocItemDataTable whose column fields are re-resolved against the copy's own columns.
Partial Public Class PMData
    Inherits DataSet

    Partial Public Class DocItemDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Returns the field InitVars fills from Columns("Started"), so it is only as current as
        ''' the last InitVars call on this table; every column property below follows the same
        ''' pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property StartedColumn() As DataColumn
            Get
                Return Me.columnStarted
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property SubmittedColumn() As DataColumn
            Get
                Return Me.columnSubmitted
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property RequestedColumn() As DataColumn
            Get
                Return Me.columnRequested
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ReceivedColumn() As DataColumn
            Get
                Return Me.columnReceived
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ReviewedColumn() As DataColumn
            Get
                Return Me.columnReviewed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property DueColumn() As DataColumn
            Get
                Return Me.columnDue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property CompletedColumn() As DataColumn
            Get
                Return Me.columnCompleted
            End Get
        End Property

        ''' <summary>
        ''' UpdateTS is the one column here that AddDocItemRow fills from a Byte() argument, so
        ''' values read through this column come back as byte arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property

        ''' <summary>
        ''' ItemRevKey, ItemFolderKey, ItemFromUser and ResponsibleNow are filled from Guid
        ''' arguments in AddDocItemRow, so a row built that way always carries a Guid in each of
        ''' them, never DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ItemRevKeyColumn() As DataColumn
            Get
                Return Me.columnItemRevKey
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ItemFolderKeyColumn() As DataColumn
            Get
                Return Me.columnItemFolderKey
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ItemFromUserColumn() As DataColumn
            Get
                Return Me.columnItemFromUser
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property DocItemNumberColumn() As DataColumn
            Get
                Return Me.columnDocItemNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ItemCreatedColumn() As DataColumn
            Get
                Return Me.columnItemCreated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property IsRegisterDocColumn() As DataColumn
            Get
                Return Me.columnIsRegisterDoc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ItemRegisterNumberColumn() As DataColumn
            Get
                Return Me.columnItemRegisterNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ItemIsSharedColumn() As DataColumn
            Get
                Return Me.columnItemIsShared
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ResponsibleNowColumn() As DataColumn
            Get
                Return Me.columnResponsibleNow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property ResponsibleCommonColumn() As DataColumn
            Get
                Return Me.columnResponsibleCommon
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count counts every row still in the collection, including rows marked Deleted that
        ''' have not yet been removed by AcceptChanges. Browsable(False) keeps the property out of
        ''' designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds only for rows that are DocItemRow instances, such as rows made by this
        ''' table's NewRow. An index outside 0 to Count - 1 makes the Rows indexer throw before the
        ''' cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(index As Integer) As DocItemRow
            Get
                Return CType(Me.Rows(index), DocItemRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event DocItemRowChanging As DocItemRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event DocItemRowChanged As DocItemRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event DocItemRowDeleting As DocItemRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event DocItemRowDeleted As DocItemRowChangeEventHandler

        ''' <summary>
        ''' Takes a row the caller has already created, normally through NewRow and filled in.
        ''' Rows.Add rejects a row that belongs to another table or is already in this one, and it
        ''' enforces the table's constraints at the moment of insertion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddDocItemRow(row As DocItemRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The Guid, Date, Decimal, Short and Boolean parameters are value types, so each one
        ''' stores a real value; a Date left at its default is written as that date, not as DBNull.
        ''' To leave such a column null, change the row after it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddDocItemRow(parentDocRevItemRowByDocItem As DocRevItemRow, ResponsibleParty As Global.System.Guid, LinkedDocKey As Global.System.Guid, LinkedItemKey As Global.System.Guid, UniReferenceKey As Global.System.Guid, LastStatusBy As Global.System.Guid, Approver As Global.System.Guid, Author As Global.System.Guid, Description As String, DrawingNumber As String, RevisionNumber As String, Paragraph As String, Specification As String, ItemStatus As String, ItemSource As String, ItemType As String, ItemSubtype As String, Drawings As String, Samples As String, ProductData As String, TestReport As String, MixDesign As String, Schedule As String, FieldMockup As String, Guarantee As String, Certification As String, Evaluation As String, Shop As String, SourceItemNumber As String, SourceInitialNumber As String, ArchitectInitialNumber As String, ArchitectItemNumber As String, SOVLineNumber As String, Manufacturer As String, Supplier As String, RevenueEntity As String, Stage As Short, CWRetention As Decimal, SMRetention As Decimal, OriginalEstimate As Decimal, OriginalQuote As Decimal, ItemQuantity As Decimal, Billable As Boolean, Started As Date, Submitted As Date, Requested As Date, Received As Date, Reviewed As Date, Due As Date, Completed As Date, UpdateTS As Byte(), ItemRevKey As Global.System.Guid, ItemFolderKey As Global.System.Guid, ItemFromUser As Global.System.Guid, DocItemNumber As String, ItemCreated As Date, IsRegisterDoc As Boolean, ItemRegisterNumber As String, ItemIsShared As Boolean, ResponsibleNow As Global.System.Guid, ResponsibleCommon As String) As DocItemRow
            ' NewRow gives a detached row with the table's schema and column defaults. It is not
            ' part of Rows until the Add below succeeds.
            Dim rowDocItemRow As DocItemRow = CType(Me.NewRow, DocItemRow)
            ' ItemArray assigns by position, so this array must follow the table's column order
            ' exactly, which is the same order InitVars looks the columns up. Its 61 entries match
            ' the 61 names there. The leading Nothing is the DocItemKey slot; inserting or
            ' reordering a column without updating this list shifts every later value into the
            ' wrong column.
            Dim columnValuesArray() As Object = New Object() {Nothing, ResponsibleParty, LinkedDocKey, LinkedItemKey, UniReferenceKey, LastStatusBy, Approver, Author,
                    Description, DrawingNumber, RevisionNumber, Paragraph,
                    Specification, ItemStatus, ItemSource, ItemType,
                    ItemSubtype, Drawings, Samples, ProductData, TestReport, MixDesign, Schedule, FieldMockup,
                    Guarantee, Certification, Evaluation, Shop, SourceItemNumber, SourceInitialNumber,
                    ArchitectInitialNumber, ArchitectItemNumber, SOVLineNumber, Manufacturer, Supplier, RevenueEntity, Stage, CWRetention, SMRetention, OriginalEstimate,
                    OriginalQuote, ItemQuantity, Billable, Started,
                    Submitted,
                    Requested, Received, Reviewed, Due, Completed,
                    UpdateTS, ItemRevKey,
                    ItemFolderKey, ItemFromUser, DocItemNumber,
                    ItemCreated, IsRegisterDoc, ItemRegisterNumber, ItemIsShared, ResponsibleNow, ResponsibleCommon}
            ' With no parent row, slot 0 stays Nothing. ItemArray skips Nothing entries, so
            ' DocItemKey keeps whatever value NewRow gave it.
            If (Not (parentDocRevItemRowByDocItem) Is Nothing) Then
                ' Takes the parent's value by ordinal, not by name: the third column (index 2) of
                ' the DocRevItemRow becomes this row's first column. For example, if the parent's
                ' column 2 holds key K, the new row's DocItemKey is K. Reordering the parent
                ' table's columns changes which value is copied here.
                columnValuesArray(0) = parentDocRevItemRowByDocItem(2)
            End If
            ' The assignment fails with an ArgumentException if the array has more entries than
            ' the table has columns, or if a value cannot be converted to its column's type. The
            ' row is still detached at that point, so the table is left unchanged.
            rowDocItemRow.ItemArray = columnValuesArray
            ' Constraints are checked here. A DocItemKey already present under a unique or
            ' primary-key constraint throws a ConstraintException, and the table keeps none of the
            ' new values.
            Me.Rows.Add(rowDocItemRow)
            Return rowDocItemRow
        End Function

        ''' <summary>
        ''' Find searches the table's PrimaryKey using a one-value array, so the key must be a
        ''' single column. It throws MissingPrimaryKeyException when no key is set and returns
        ''' Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function FindByDocItemKey(DocItemKey As Global.System.Guid) As DocItemRow
            Return CType(Me.Rows.Find(New Object() {DocItemKey}), DocItemRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the live Rows collection, yielding DataRow objects typed as Object.
            ' Adding or removing rows while a For Each over the table is running makes the
            ' enumerator throw.
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies only the schema, not the rows, and obtains the new table
            ' through CreateInstance. That is why the cast to DocItemDataTable succeeds.
            Dim cln As DocItemDataTable = CType(MyBase.Clone, DocItemDataTable)
            ' Re-resolves the column fields against the clone's own Columns collection. Without
            ' this, the clone's column properties would not return the columns that its rows
            ' actually use.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this factory whenever it needs a fresh table of the same type,
        ''' as Clone does above. Returning the subclass here keeps copies typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            Return New DocItemDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            ' The Columns indexer returns Nothing for a name it does not contain instead of
            ' throwing. A column renamed in the schema but not here leaves its field Nothing, and
            ' that only shows up later when the matching property is used.
            Me.columnDocItemKey = MyBase.Columns("DocItemKey")
            Me.columnResponsibleParty = MyBase.Columns("ResponsibleParty")
            Me.columnLinkedDocKey = MyBase.Columns("LinkedDocKey")
            Me.columnLinkedItemKey = MyBase.Columns("LinkedItemKey")
            Me.columnUniReferenceKey = MyBase.Columns("UniReferenceKey")
            Me.columnLastStatusBy = MyBase.Columns("LastStatusBy")
            Me.columnApprover = MyBase.Columns("Approver")
            Me.columnAuthor = MyBase.Columns("Author")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDrawingNumber = MyBase.Columns("DrawingNumber")
            Me.columnRevisionNumber = MyBase.Columns("RevisionNumber")
            Me.columnParagraph = MyBase.Columns("Paragraph")
            Me.columnSpecification = MyBase.Columns("Specification")
            Me.columnItemStatus = MyBase.Columns("ItemStatus")
            Me.columnItemSource = MyBase.Columns("ItemSource")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnItemSubtype = MyBase.Columns("ItemSubtype")
            Me.columnDrawings = MyBase.Columns("Drawings")
            Me.columnSamples = MyBase.Columns("Samples")
            Me.columnProductData = MyBase.Columns("ProductData")
            Me.columnTestReport = MyBase.Columns("TestReport")
            Me.columnMixDesign = MyBase.Columns("MixDesign")
            Me.columnSchedule = MyBase.Columns("Schedule")
            Me.columnFieldMockup = MyBase.Columns("FieldMockup")
            Me.columnGuarantee = MyBase.Columns("Guarantee")
            Me.columnCertification = MyBase.Columns("Certification")
            Me.columnEvaluation = MyBase.Columns("Evaluation")
            Me.columnShop = MyBase.Columns("Shop")
            Me.columnSourceItemNumber = MyBase.Columns("SourceItemNumber")
            Me.columnSourceInitialNumber = MyBase.Columns("SourceInitialNumber")
            Me.columnArchitectInitialNumber = MyBase.Columns("ArchitectInitialNumber")
            Me.columnArchitectItemNumber = MyBase.Columns("ArchitectItemNumber")
            Me.columnSOVLineNumber = MyBase.Columns("SOVLineNumber")
            Me.columnManufacturer = MyBase.Columns("Manufacturer")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnRevenueEntity = MyBase.Columns("RevenueEntity")
            Me.columnStage = MyBase.Columns("Stage")
            Me.columnCWRetention = MyBase.Columns("CWRetention")
            Me.columnSMRetention = MyBase.Columns("SMRetention")
            Me.columnOriginalEstimate = MyBase.Columns("OriginalEstimate")
            Me.columnOriginalQuote = MyBase.Columns("OriginalQuote")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
            Me.columnBillable = MyBase.Columns("Billable")
            Me.columnStarted = MyBase.Columns("Started")
            Me.columnSubmitted = MyBase.Columns("Submitted")
            Me.columnRequested = MyBase.Columns("Requested")
            Me.columnReceived = MyBase.Columns("Received")
            Me.columnReviewed = MyBase.Columns("Reviewed")
            Me.columnDue = MyBase.Columns("Due")
            Me.columnCompleted = MyBase.Columns("Completed")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnItemRevKey = MyBase.Columns("ItemRevKey")
            Me.columnItemFolderKey = MyBase.Columns("ItemFolderKey")
            Me.columnItemFromUser = MyBase.Columns("ItemFromUser")
            Me.columnDocItemNumber = MyBase.Columns("DocItemNumber")
            Me.columnItemCreated = MyBase.Columns("ItemCreated")
            Me.columnIsRegisterDoc = MyBase.Columns("IsRegisterDoc")
            Me.columnItemRegisterNumber = MyBase.Columns("ItemRegisterNumber")
            Me.columnItemIsShared = MyBase.Columns("ItemIsShared")
            Me.columnResponsibleNow = MyBase.Columns("ResponsibleNow")
            Me.columnResponsibleCommon = MyBase.Columns("ResponsibleCommon")
        End Sub

    End Class

End Class
