' The tables and rows of SUData (SUData.vb holds the dataset and the head of fileInfoDataTable); fileInfo, EventLog
' and ManifestInfo as in 006 UpdateServiceClient/UPData.Designer.vb, with the members their callers use.
Namespace SWS

    Partial Public Class SUData

        ''' <summary>
        ''' The handler type for the four EventLog row events: sender is the table, and the argument
        ''' carries the typed row and the DataRowAction.
        ''' </summary>
        Public Delegate Sub EventLogRowChangeEventHandler(ByVal sender As Object, ByVal e As EventLogRowChangeEvent)

        ''' <summary>
        ''' The handler type for the four ManifestInfo row events, with the same sender and argument
        ''' shape as the EventLog one.
        ''' </summary>
        Public Delegate Sub ManifestInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As ManifestInfoRowChangeEvent)

        Partial Public Class fileInfoDataTable

            ''' <summary>
            ''' This builds a typed shell around an existing untyped table's settings. Name, prefix
            ''' and minimum capacity are always copied. Case sensitivity, locale and namespace are
            ''' copied only when they differ from the source table's DataSet, so matching values are
            ''' left to be inherited. The source table must belong to a DataSet, because
            ''' table.DataSet is dereferenced. No columns are created here, so the column fields
            ''' stay Nothing until InitVars runs against a table that has the columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two "en-US" cultures count as equal and
                ' nothing is copied.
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
            ''' The base constructor restores schema and rows from the serialized form. InitVars
            ''' then rebinds the cached column fields by name; without that step every typed
            ''' accessor would index with Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Each column property returns the DataColumn cached by InitClass or InitVars.
            ''' fileInfoRow indexes its values through these, so it never looks a column up by name
            ''' on each access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property fnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfn
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property sizeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsize
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property hashColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnhash
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property getFileColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columngetFile
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property createdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property updatedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property versionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnversion
                End Get
            End Property

            ''' <summary>
            ''' This is the raw Rows.Count, so a row marked Deleted but not yet accepted is still
            ''' counted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' This casts the row at index to fileInfoRow. The cast holds because NewRowFromBuilder
            ''' creates every row of this table. An index outside 0 to Count - 1 raises
            ''' IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Default ReadOnly Property Item(ByVal index As Integer) As fileInfoRow
                Get
                    Return CType(Me.Rows(index), fileInfoRow)
                End Get
            End Property

            ''' <summary>
            ''' The row must come from this table's NewfileInfoRow or NewRow and must not already
            ''' belong to a table. Adding checks the fn key, so a duplicate fn throws instead of
            ''' being added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overloads Sub AddfileInfoRow(ByVal row As fileInfoRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Values are placed by position, so the array order must match the column order that
            ''' InitClass builds. ItemArray converts each value to its column's type before Rows.Add
            ''' checks the key. Because the table ignores case, adding "Setup.exe" after "setup.EXE"
            ''' throws ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overloads Function AddfileInfoRow(ByVal fn As String, ByVal size As Integer, ByVal hash As String, ByVal getFile As Boolean, ByVal created As Date, ByVal updated As Date, ByVal version As String) As fileInfoRow
                Dim rowfileInfoRow As fileInfoRow = CType(Me.NewRow, fileInfoRow)
                Dim columnValuesArray() As Object = New Object() {fn, size, hash, getFile, created, updated, version}
                rowfileInfoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowfileInfoRow)
                Return rowfileInfoRow
            End Function

            ''' <summary>
            ''' Rows.Find searches the primary key that InitClass sets on fn, ignoring case. It
            ''' returns Nothing when no row matches, so the result must be checked before use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Function FindByfn(ByVal fn As String) As fileInfoRow
                Return CType(Me.Rows.Find(New Object() {fn}), fileInfoRow)
            End Function

            ''' <summary>
            ''' This yields the rows as plain DataRow objects, so a For Each over the table needs
            ''' fileInfoRow as its loop type to reach the typed properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function

            ''' <summary>
            ''' The base Clone copies the schema but no rows and creates the copy through
            ''' CreateInstance. The clone's columns are new objects, so InitVars must rebind its
            ''' column fields or its accessors would point at this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As fileInfoDataTable = CType(MyBase.Clone, fileInfoDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' Clone and Copy create their result through this method, which keeps them returning
            ''' the typed table rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New fileInfoDataTable()
            End Function

            ''' <summary>
            ''' Columns are matched by name, and an unknown name yields Nothing. A table lacking a
            ''' column therefore leaves that field Nothing, and the matching row property fails only
            ''' when it is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub InitVars()
                Me.columnfn = MyBase.Columns("fn")
                Me.columnsize = MyBase.Columns("size")
                Me.columnhash = MyBase.Columns("hash")
                Me.columngetFile = MyBase.Columns("getFile")
                Me.columncreated = MyBase.Columns("created")
                Me.columnupdated = MyBase.Columns("updated")
                Me.columnversion = MyBase.Columns("version")
            End Sub

            ''' <summary>
            ''' This builds the schema for a freshly constructed table. The order of the Columns.Add
            ''' calls fixes the positions that AddfileInfoRow relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Private Sub InitClass()
                Me.columnfn = New Global.System.Data.DataColumn("fn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfn)
                Me.columnsize = New Global.System.Data.DataColumn("size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsize)
                Me.columnhash = New Global.System.Data.DataColumn("hash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnhash)
                Me.columngetFile = New Global.System.Data.DataColumn("getFile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columngetFile)
                Me.columncreated = New Global.System.Data.DataColumn("created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated)
                Me.columnupdated = New Global.System.Data.DataColumn("updated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated)
                Me.columnversion = New Global.System.Data.DataColumn("version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnversion)
                ' The final True makes fn the primary key, which is what lets FindByfn use
                ' Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("filekey", New Global.System.Data.DataColumn() {Me.columnfn}, True))
                ' A row cannot be added until fn is set, and fn values must stay distinct across
                ' the table.
                Me.columnfn.AllowDBNull = False
                Me.columnfn.Unique = True
                ' Key comparisons ignore case, so "A.dll" and "a.DLL" are treated as the same
                ' file.
                Me.CaseSensitive = False
            End Sub

            ''' <summary>
            ''' The new row is detached. It joins the table only through AddfileInfoRow, and it
            ''' needs fn set first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Function NewfileInfoRow() As fileInfoRow
                Return CType(Me.NewRow, fileInfoRow)
            End Function

            ''' <summary>
            ''' NewRow calls this method, which is what makes every row of this table a fileInfoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New fileInfoRow(builder)
            End Function

            ''' <summary>
            ''' This tells the base table which row type to use when it creates arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(fileInfoRow)
            End Function

            ''' <summary>
            ''' The base handling runs first. The typed event then reports the same row and action,
            ''' such as Add, Change or Commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent fileInfoRowChanged(Me, New fileInfoRowChangeEvent(CType(e.Row, fileInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised before the change is applied. An exception from a handler propagates
            ''' out of the call that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent fileInfoRowChanging(Me, New fileInfoRowChangeEvent(CType(e.Row, fileInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised after a row is marked deleted. The row is still reachable through the
            ''' event, but its current values can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent fileInfoRowDeleted(Me, New fileInfoRowChangeEvent(CType(e.Row, fileInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised before the row is marked deleted, while its values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent fileInfoRowDeleting(Me, New fileInfoRowChangeEvent(CType(e.Row, fileInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' The class's XmlSchemaProvider attribute calls this method for XML serialization. It
            ''' adds the whole dataset schema to xs and returns a type for the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new SUData is built on each call only to supply its schema and namespace.
                Dim ds As SUData = New SUData()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so any
                ' number of XML Schema elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one element in the diffgram namespace must follow. Its maximum keeps
                ' the default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties the serialized table to the dataset's own
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed type name must equal this class's name for the table to be recognised
                ' when it is read back.
                attribute2.FixedValue = "fileInfoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class

        ''' <summary>
        ''' The EventLog table holds a text column and a time column. It has no key or unique
        ''' constraint, so repeated events are all kept, and it offers no Find method and no typed
        ''' Add method.
        ''' </summary>
        <Global.System.Serializable(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Public Class EventLogDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable

            ''' <summary>
            ''' The column fields are set by InitClass when the table is built new, and by InitVars
            ''' after deserialization or Clone.
            ''' </summary>
            Private columnEventText As Global.System.Data.DataColumn

            Private columnEventWhen As Global.System.Data.DataColumn

            ''' <summary>
            ''' The column build is bracketed by BeginInit and EndInit, and the table name
            ''' "EventLog" is fixed here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New()
                MyBase.New()
                Me.TableName = "EventLog"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' This copies settings from an untyped table in the same way as the fileInfo
            ''' constructor. It creates no columns, so InitVars must run against a table that
            ''' already has EventText and EventWhen.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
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
            ''' The base constructor restores schema and rows, and InitVars then rebinds the two
            ''' column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Rows marked Deleted but not yet accepted are included in this count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' The cast holds because NewRowFromBuilder creates every EventLog row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Default ReadOnly Property Item(ByVal index As Integer) As EventLogRow
                Get
                    Return CType(Me.Rows(index), EventLogRow)
                End Get
            End Property

            ''' <summary>
            ''' The four events below are raised from the OnRow overrides, after the base handling
            ''' runs.
            ''' </summary>
            Public Event EventLogRowChanging As EventLogRowChangeEventHandler

            Public Event EventLogRowChanged As EventLogRowChangeEventHandler

            Public Event EventLogRowDeleting As EventLogRowChangeEventHandler

            Public Event EventLogRowDeleted As EventLogRowChangeEventHandler

            ''' <summary>
            ''' This yields plain DataRow objects; a row's values are read by column name, for
            ''' example row("EventWhen").
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function

            ''' <summary>
            ''' The clone has new column objects, so InitVars must rebind the two fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As EventLogDataTable = CType(MyBase.Clone, EventLogDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' This keeps Clone and Copy returning an EventLogDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New EventLogDataTable()
            End Function

            ''' <summary>
            ''' A column name missing from the table leaves its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub InitVars()
                Me.columnEventText = MyBase.Columns("EventText")
                Me.columnEventWhen = MyBase.Columns("EventWhen")
            End Sub

            ''' <summary>
            ''' EventText holds strings and EventWhen holds dates. Neither column is required or
            ''' unique.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Private Sub InitClass()
                Me.columnEventText = New Global.System.Data.DataColumn("EventText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEventText)
                Me.columnEventWhen = New Global.System.Data.DataColumn("EventWhen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEventWhen)
            End Sub

            ''' <summary>
            ''' NewRow calls this method, so every row is an EventLogRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New EventLogRow(builder)
            End Function

            ''' <summary>
            ''' This tells the base table which row type to use when it creates arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(EventLogRow)
            End Function

            ''' <summary>
            ''' The base handling runs first, then the typed event is raised with the same row and
            ''' action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent EventLogRowChanged(Me, New EventLogRowChangeEvent(CType(e.Row, EventLogRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised before the change is applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent EventLogRowChanging(Me, New EventLogRowChangeEvent(CType(e.Row, EventLogRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised after a row is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent EventLogRowDeleted(Me, New EventLogRowChangeEvent(CType(e.Row, EventLogRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised before a row is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent EventLogRowDeleting(Me, New EventLogRowChangeEvent(CType(e.Row, EventLogRow), e.Action))
            End Sub

            ''' <summary>
            ''' This builds the same schema as the fileInfo table does, but with the type name
            ''' EventLogDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As SUData = New SUData()
                xs.Add(ds.GetSchemaSerializable)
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
                ' This value must equal the class name for the table to be recognised when read
                ' back.
                attribute2.FixedValue = "EventLogDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class

        ''' <summary>
        ''' The ManifestInfo table has five string columns, PrimaryDate included, so dates are
        ''' stored as text. It has no key, so duplicate ManifestIDs are accepted and there is no
        ''' Find method.
        ''' </summary>
        <Global.System.Serializable(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Public Class ManifestInfoDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable

            ''' <summary>
            ''' The column fields are set by InitClass when the table is built new, and by InitVars
            ''' after deserialization or Clone.
            ''' </summary>
            Private columnManifestID As Global.System.Data.DataColumn

            Private columnManifestName As Global.System.Data.DataColumn

            Private columnPrimaryVersion As Global.System.Data.DataColumn

            ''' <summary>
            ''' PrimaryDate has a field but no public column property and no row property, so it is
            ''' reached by name, for example row("PrimaryDate").
            ''' </summary>
            Private columnPrimaryDate As Global.System.Data.DataColumn

            Private columnBaseFn As Global.System.Data.DataColumn

            ''' <summary>
            ''' This builds the schema through InitClass inside BeginInit and EndInit and fixes the
            ''' table name "ManifestInfo".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New()
                MyBase.New()
                Me.TableName = "ManifestInfo"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' This copies settings from an untyped table in the same way as the other typed
            ''' tables. It creates no columns of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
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
            ''' The base constructor restores schema and rows, and InitVars then rebinds all five
            ''' column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' ManifestInfoRow reads its values through this cached column and the three that
            ''' follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property ManifestIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnManifestID
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property ManifestNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnManifestName
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property PrimaryVersionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrimaryVersion
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property BaseFnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseFn
                End Get
            End Property

            ''' <summary>
            ''' Rows marked Deleted but not yet accepted are included in this count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' The cast holds because NewRowFromBuilder creates every ManifestInfo row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Default ReadOnly Property Item(ByVal index As Integer) As ManifestInfoRow
                Get
                    Return CType(Me.Rows(index), ManifestInfoRow)
                End Get
            End Property

            ''' <summary>
            ''' The four events below are raised from the OnRow overrides, after the base handling
            ''' runs.
            ''' </summary>
            Public Event ManifestInfoRowChanging As ManifestInfoRowChangeEventHandler

            Public Event ManifestInfoRowChanged As ManifestInfoRowChangeEventHandler

            Public Event ManifestInfoRowDeleting As ManifestInfoRowChangeEventHandler

            Public Event ManifestInfoRowDeleted As ManifestInfoRowChangeEventHandler

            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to any table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overloads Sub AddManifestInfoRow(ByVal row As ManifestInfoRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Values are placed by position, in the order ManifestID, ManifestName,
            ''' PrimaryVersion, PrimaryDate, BaseFn, which matches InitClass. No constraint is
            ''' checked, so this call does not fail on a repeated ID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overloads Function AddManifestInfoRow(ByVal ManifestID As String, ByVal ManifestName As String, ByVal PrimaryVersion As String, ByVal PrimaryDate As String, ByVal BaseFn As String) As ManifestInfoRow
                Dim rowManifestInfoRow As ManifestInfoRow = CType(Me.NewRow, ManifestInfoRow)
                Dim columnValuesArray() As Object = New Object() {ManifestID, ManifestName, PrimaryVersion, PrimaryDate, BaseFn}
                rowManifestInfoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowManifestInfoRow)
                Return rowManifestInfoRow
            End Function

            ''' <summary>
            ''' This yields plain DataRow objects, so a For Each over the table needs
            ''' ManifestInfoRow as its loop type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function

            ''' <summary>
            ''' The clone has new column objects, so InitVars must rebind all five fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ManifestInfoDataTable = CType(MyBase.Clone, ManifestInfoDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' This keeps Clone and Copy returning a ManifestInfoDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ManifestInfoDataTable()
            End Function

            ''' <summary>
            ''' A column name missing from the table leaves its field Nothing. The matching row
            ''' property then fails when it is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub InitVars()
                Me.columnManifestID = MyBase.Columns("ManifestID")
                Me.columnManifestName = MyBase.Columns("ManifestName")
                Me.columnPrimaryVersion = MyBase.Columns("PrimaryVersion")
                Me.columnPrimaryDate = MyBase.Columns("PrimaryDate")
                Me.columnBaseFn = MyBase.Columns("BaseFn")
            End Sub

            ''' <summary>
            ''' The order of the Columns.Add calls fixes the positions that AddManifestInfoRow
            ''' relies on. Every column allows DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Private Sub InitClass()
                Me.columnManifestID = New Global.System.Data.DataColumn("ManifestID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManifestID)
                Me.columnManifestName = New Global.System.Data.DataColumn("ManifestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManifestName)
                Me.columnPrimaryVersion = New Global.System.Data.DataColumn("PrimaryVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrimaryVersion)
                Me.columnPrimaryDate = New Global.System.Data.DataColumn("PrimaryDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrimaryDate)
                Me.columnBaseFn = New Global.System.Data.DataColumn("BaseFn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseFn)
            End Sub

            ''' <summary>
            ''' NewRow calls this method, so every row is a ManifestInfoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ManifestInfoRow(builder)
            End Function

            ''' <summary>
            ''' This tells the base table which row type to use when it creates arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ManifestInfoRow)
            End Function

            ''' <summary>
            ''' The base handling runs first, then the typed event is raised with the same row and
            ''' action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent ManifestInfoRowChanged(Me, New ManifestInfoRowChangeEvent(CType(e.Row, ManifestInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised before the change is applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent ManifestInfoRowChanging(Me, New ManifestInfoRowChangeEvent(CType(e.Row, ManifestInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised after a row is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent ManifestInfoRowDeleted(Me, New ManifestInfoRowChangeEvent(CType(e.Row, ManifestInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' This is raised before a row is marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent ManifestInfoRowDeleting(Me, New ManifestInfoRowChangeEvent(CType(e.Row, ManifestInfoRow), e.Action))
            End Sub

            ''' <summary>
            ''' This builds the same schema as the other tables, with the type name
            ''' ManifestInfoDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As SUData = New SUData()
                xs.Add(ds.GetSchemaSerializable)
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
                ' This value must equal the class name for the table to be recognised when read
                ' back.
                attribute2.FixedValue = "ManifestInfoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class

        ''' <summary>
        ''' A typed view of one fileInfo row. Each property reads and writes through the owning
        ''' table's cached columns.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
        Public Class fileInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The owning table, captured once at construction so that each property can reach its
            ''' column objects.
            ''' </summary>
            Private tablefileInfo As fileInfoDataTable

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablefileInfo = CType(Me.Table, fileInfoDataTable)
            End Sub

            ''' <summary>
            ''' This is the key column. Setting it, once the row is in a table, to a value equal to
            ''' another row's fn when case is ignored throws ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property fn() As String
                Get
                    Return CType(Me(Me.tablefileInfo.fnColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablefileInfo.fnColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull value makes the cast fail, and the getter turns that into a
            ''' StrongTypingException that names the column. Nothing here tests for null, so a
            ''' caller checks with IsNull(table.sizeColumn) before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property size() As Integer
                Get
                    Try
                        Return CType(Me(Me.tablefileInfo.sizeColumn), Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'size' in table 'fileInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Integer)
                    Me(Me.tablefileInfo.sizeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull hash throws StrongTypingException on read, and this row offers no null test
            ''' for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property hash() As String
                Get
                    Try
                        Return CType(Me(Me.tablefileInfo.hashColumn), String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'hash' in table 'fileInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablefileInfo.hashColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull getFile throws StrongTypingException on read. The column has no default, so
            ''' a row built by NewfileInfoRow needs getFile set before it is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property getFile() As Boolean
                Get
                    Try
                        Return CType(Me(Me.tablefileInfo.getFileColumn), Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'getFile' in table 'fileInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Boolean)
                    Me(Me.tablefileInfo.getFileColumn) = value
                End Set
            End Property


            ''' <summary>
            ''' A DBNull created throws StrongTypingException on read. IscreatedNull lets a caller
            ''' check first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property created() As Date
                Get
                    Try
                        Return CType(Me(Me.tablefileInfo.createdColumn), Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'created' in table 'fileInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablefileInfo.createdColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull updated throws StrongTypingException on read. IsupdatedNull lets a caller
            ''' check first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property updated() As Date
                Get
                    Try
                        Return CType(Me(Me.tablefileInfo.updatedColumn), Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'updated' in table 'fileInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablefileInfo.updatedColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull version throws StrongTypingException on read. IsversionNull lets a caller
            ''' check first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property version() As String
                Get
                    Try
                        Return CType(Me(Me.tablefileInfo.versionColumn), String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'version' in table 'fileInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablefileInfo.versionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' This checks created for DBNull, so the caller can avoid the exception its getter
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Function IscreatedNull() As Boolean
                Return Me.IsNull(Me.tablefileInfo.createdColumn)
            End Function

            ''' <summary>
            ''' This checks updated for DBNull before the getter is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Function IsupdatedNull() As Boolean
                Return Me.IsNull(Me.tablefileInfo.updatedColumn)
            End Function

            ''' <summary>
            ''' This checks version for DBNull before the getter is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Function IsversionNull() As Boolean
                Return Me.IsNull(Me.tablefileInfo.versionColumn)
            End Function

            ''' <summary>
            ''' Stores DBNull. After this, IsversionNull is True and the version getter throws until
            ''' a new value is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub SetversionNull()
                Me(Me.tablefileInfo.versionColumn) = Global.System.Convert.DBNull
            End Sub
        End Class

        ''' <summary>
        ''' This row type has no typed properties, so EventText and EventWhen are read and written
        ''' by column name.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
        Public Class EventLogRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The owning table, captured at construction.
            ''' </summary>
            Private tableEventLog As EventLogDataTable

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableEventLog = CType(Me.Table, EventLogDataTable)
            End Sub

        End Class

        ''' <summary>
        ''' A typed view of one ManifestInfo row, with properties for four of its five columns.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
        Public Class ManifestInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The owning table, captured once so that each property can reach its column objects.
            ''' </summary>
            Private tableManifestInfo As ManifestInfoDataTable

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableManifestInfo = CType(Me.Table, ManifestInfoDataTable)
            End Sub

            ''' <summary>
            ''' A DBNull ManifestID throws StrongTypingException on read. The test
            ''' IsNull(table.ManifestIDColumn) avoids it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property ManifestID() As String
                Get
                    Try
                        Return CType(Me(Me.tableManifestInfo.ManifestIDColumn), String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ManifestID' in table 'ManifestInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableManifestInfo.ManifestIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull ManifestName throws StrongTypingException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property ManifestName() As String
                Get
                    Try
                        Return CType(Me(Me.tableManifestInfo.ManifestNameColumn), String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ManifestName' in table 'ManifestInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableManifestInfo.ManifestNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull PrimaryVersion throws StrongTypingException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property PrimaryVersion() As String
                Get
                    Try
                        Return CType(Me(Me.tableManifestInfo.PrimaryVersionColumn), String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PrimaryVersion' in table 'ManifestInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableManifestInfo.PrimaryVersionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A DBNull BaseFn throws StrongTypingException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Property BaseFn() As String
                Get
                    Try
                        Return CType(Me(Me.tableManifestInfo.BaseFnColumn), String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseFn' in table 'ManifestInfo' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableManifestInfo.BaseFnColumn) = value
                End Set
            End Property

        End Class

        ''' <summary>
        ''' The argument for the fileInfo row events: a read-only pair of the affected row and the
        ''' action the table reported.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
        Public Class fileInfoRowChangeEvent
            Inherits Global.System.EventArgs

            ''' <summary>
            ''' The row and action are set once in the constructor and exposed only through
            ''' read-only properties.
            ''' </summary>
            Private eventRow As fileInfoRow

            Private eventAction As Global.System.Data.DataRowAction

            ''' <summary>
            ''' The row and action are stored as given. Nothing is checked, so a Nothing row is
            ''' passed on to handlers unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New(ByVal row As fileInfoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' This is the same row object the table holds, so changing its values from a handler
            ''' changes the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property Row() As fileInfoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' This is the DataRowAction from the base event, such as Add, Change, Delete or
            ''' Commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' The argument for the EventLog row events, shaped like the fileInfo one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
        Public Class EventLogRowChangeEvent
            Inherits Global.System.EventArgs

            ''' <summary>
            ''' The row and action are set once in the constructor and are never changed afterwards.
            ''' </summary>
            Private eventRow As EventLogRow

            Private eventAction As Global.System.Data.DataRowAction

            ''' <summary>
            ''' The row and action are stored as given, without checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New(ByVal row As EventLogRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' This is the live row, not a copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property Row() As EventLogRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' This is the action reported by the table's base event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' The argument for the ManifestInfo row events, shaped like the other two.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
        Public Class ManifestInfoRowChangeEvent
            Inherits Global.System.EventArgs

            ''' <summary>
            ''' The row and action are set once in the constructor and are never changed afterwards.
            ''' </summary>
            Private eventRow As ManifestInfoRow

            Private eventAction As Global.System.Data.DataRowAction

            ''' <summary>
            ''' The row and action are stored as given, without checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public Sub New(ByVal row As ManifestInfoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' This is the live row, not a copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property Row() As ManifestInfoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' This is the action reported by the table's base event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class UserInfoDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "UserInfo" is set. The table has no columns, constraints or typed
            ''' rows.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "UserInfo"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied. Its case sensitivity, locale, namespace, prefix
            ''' and capacity are not carried over, unlike in the typed tables.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields to bind, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class FileImageDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "FileImage" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "FileImage"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied. No other table settings are carried over.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class FilterSetDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "FilterSet" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "FilterSet"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class FilterItemDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "FilterItem" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "FilterItem"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class WeatherAtLocationDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "WeatherAtLocation" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "WeatherAtLocation"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class ZipStationDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "ZipStation" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "ZipStation"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class AccountContractLineDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "AccountContractLine" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "AccountContractLine"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class AccountCaseListDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "AccountCaseList" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "AccountCaseList"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class ZipInfoDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "ZipInfo" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "ZipInfo"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class

        'No caller reads this table: it is built empty so that SUData's shape stays whole
        Public Class CityInfoDataTable
            Inherits Global.System.Data.DataTable

            ''' <summary>
            ''' Only the name "CityInfo" is set, and no columns are defined.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "CityInfo"
            End Sub

            ''' <summary>
            ''' Only the source's name is copied.
            ''' </summary>
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
            End Sub

            ''' <summary>
            ''' There are no column fields, so this method does nothing.
            ''' </summary>
            Friend Sub InitVars()
            End Sub
        End Class
    End Class
End Namespace
