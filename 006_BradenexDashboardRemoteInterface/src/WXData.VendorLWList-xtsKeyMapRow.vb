' Defines part of a typed DataSet: the VendorLWList table's column setup, row factory, typed row
' events and XML schema registration, plus the xtsKeyMap row type with strongly typed column
' accessors and null helpers. The table either builds its five columns in InitClass or rebinds its
' column fields by name in InitVars, and every row it creates comes back through NewRowFromBuilder
' as a VendorLWListRow. Row change and delete notifications go first to the base DataTable
' handlers, then to the typed events. Each xtsKeyMapRow caches its owning table when it is built
' and reads and writes every property through that table's column objects, so columns that may
' hold DBNull should be checked with the matching IsXNull method before their getter is read.
Partial Public Class WXData
    Inherits System.Data.DataSet

    Partial Public Class VendorLWListDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Rebinds the typed column fields to columns that already exist in the collection, looking
        ''' each up by name rather than creating it. If a name is absent, the string indexer of
        ''' DataColumnCollection returns Nothing, so the matching field becomes Nothing and later
        ''' typed access through it fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnVendorKey = MyBase.Columns("VendorKey")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnSCNum = MyBase.Columns("SCNum")
            Me.columnPeriodAmt = MyBase.Columns("PeriodAmt")
            Me.columnCreateNow = MyBase.Columns("CreateNow")
        End Sub

        ''' <summary>
        ''' Creates the five columns from scratch in a fixed order and adds them to the table, then
        ''' sets the key rules; InitVars must not be used in its place on an empty table, because it
        ''' only looks columns up.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element, not an
            ' attribute, when the table is written as XML.
            Me.columnVendorKey = New System.Data.DataColumn("VendorKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorKey)
            Me.columnCompany = New System.Data.DataColumn("Company", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnSCNum = New System.Data.DataColumn("SCNum", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNum)
            Me.columnPeriodAmt = New System.Data.DataColumn("PeriodAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodAmt)
            Me.columnCreateNow = New System.Data.DataColumn("CreateNow", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateNow)
            ' Passing True as the last argument makes this unique constraint the table's primary
            ' key, so VendorKey becomes the PrimaryKey, and Rows.Find and merges match rows by it.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnVendorKey}, True))
            ' VendorKey may not be DBNull and no two rows may share a value; adding a row that
            ' breaks either rule throws a constraint exception instead of storing it.
            Me.columnVendorKey.AllowDBNull = False
            Me.columnVendorKey.Unique = True
        End Sub

        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder below, so this cast always succeeds; the
        ''' returned row is detached and only joins the table after Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewVendorLWListRow() As WXData.VendorLWListRow
            Return CType(Me.NewRow(), WXData.VendorLWListRow)
        End Function

        ''' <summary>
        ''' Called by DataTable whenever it needs a row instance, including NewRow, loads and
        ''' merges, so every row in this table has the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New VendorLWListRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class to use when it creates typed row arrays,
        ''' keeping it consistent with NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(WXData.VendorLWListRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged listeners hear of the change before
        ''' typed listeners. The check on the event's backing field skips building the typed event
        ''' args when no handler is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If Me.VendorLWListRowChangedEvent IsNot Nothing Then
                ' e.Row is cast to VendorLWListRow; this holds because every row of this table
                ' comes from NewRowFromBuilder.
                RaiseEvent VendorLWListRowChanged(Me, New VendorLWListRowChangeEvent(CType(e.Row, VendorLWListRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged, but raised before the change is committed, so typed
        ''' handlers see the proposed action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If Me.VendorLWListRowChangingEvent IsNot Nothing Then
                RaiseEvent VendorLWListRowChanging(Me, New VendorLWListRowChangeEvent(CType(e.Row, VendorLWListRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is marked deleted; the typed event carries the same row and action
        ''' the base event received.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If Me.VendorLWListRowDeletedEvent IsNot Nothing Then
                RaiseEvent VendorLWListRowDeleted(Me, New VendorLWListRowChangeEvent(CType(e.Row, VendorLWListRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion, after the base OnRowDeleting handler has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If Me.VendorLWListRowDeletingEvent IsNot Nothing Then
                RaiseEvent VendorLWListRowDeleting(Me, New VendorLWListRowChangeEvent(CType(e.Row, VendorLWListRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending delete is left for a later adapter update; use the row's Delete method
        ''' when the deletion must be saved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemoveVendorLWListRow(ByVal row As VendorLWListRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type that describes this table for serialization and registers the
        ''' whole dataset schema in the supplied set unless a matching copy is already there. The
        ''' returned type allows any XML Schema content, followed by one diffgram element, and
        ''' carries two fixed attributes naming the namespace and table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is made only to read its Namespace and its serializable
            ' schema; no data is loaded into it.
            Dim ds As WXData = New WXData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear any
            ' number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element,
            ' which carries the table's rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute value to the dataset's namespace ties this table type to the
            ' WXData schema added to the set below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VendorLWListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
            ' Only when the set already holds schemas for the dataset's target namespace does it
            ' compare contents; otherwise it falls straight through to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1 so each candidate can be compared
                    ' against the same bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                    While schemas.MoveNext()
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate schema; truncating it to zero length
                        ' first stops bytes from an earlier, longer schema from being left in the
                        ' stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length rules a candidate out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams are read one byte at a time in step, and the loop stops
                            ' at the first unequal pair or at the end of s1; the empty body is
                            ' intended, since all the work is in the condition.
                            Do While (s1.Position <> s1.Length AndAlso s1.ReadByte() = s2.ReadByte())


                            Loop
                            ' The candidate counts as a match when the loop left s1 at its end;
                            ' the type is then returned without adding the schema again, so the
                            ' set keeps a single copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    End While
                Finally
                    ' The Finally block closes both memory streams on every path, including the
                    ' early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was not yet in the set or no candidate matched, so the
            ' dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class xtsKeyMapRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Rows are only made through a DataRowBuilder, which is why the constructor is Friend. The
        ''' owning table is cast once and kept so each accessor reaches its column object directly;
        ''' the cast throws if the row belongs to any other table type.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsKeyMap = CType(Me.Table, xtsKeyMapDataTable)
        End Sub

        ''' <summary>
        ''' Unlike most accessors here, this getter has no DBNull guard: a DBNull value makes CType
        ''' throw InvalidCastException directly.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property TDKeyMapKey() As System.Guid
            Get
                Return CType(Me(Me.tablextsKeyMap.TDKeyMapKeyColumn), System.Guid)
            End Get
            Set(ByVal value As Guid)
                Me(Me.tablextsKeyMap.TDKeyMapKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull value makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column, with the original as inner exception. Call
        ''' IssfRecordKeyNull first when the value may be missing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property sfRecordKey() As System.Guid
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.sfRecordKeyColumn), System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'sfRecordKey' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Guid)
                Me(Me.tablextsKeyMap.sfRecordKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull guard as sfRecordKey; an empty string is a real value and is returned as is,
        ''' only DBNull throws.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property sfRecordCode() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.sfRecordCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'sfRecordCode' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablextsKeyMap.sfRecordCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded the same way; check IsAlienSetNull before reading when the column may be unset.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property AlienSet() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienSetColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AlienSet' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablextsKeyMap.AlienSetColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded string accessor; IsAlienPKeyNull and SetAlienPKeyNull are its null helpers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property AlienPKey() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienPKeyColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AlienPKey' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablextsKeyMap.AlienPKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded string accessor; IsAlienKeyNull and SetAlienKeyNull are its null helpers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property AlienKey() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienKeyColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AlienKey' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablextsKeyMap.AlienKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded string accessor; the value is returned as stored, with no splitting into parts.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property AlienCompoundParts() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienCompoundPartsColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AlienCompoundParts' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablextsKeyMap.AlienCompoundPartsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded string accessor; IsAlienLinkNull tells whether a value is present.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property AlienLink() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienLinkColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AlienLink' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablextsKeyMap.AlienLinkColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No DBNull guard and no null helper exist for this column, so a DBNull value surfaces as
        ''' a raw InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property BlockIn() As Boolean
            Get
                Return CType(Me(Me.tablextsKeyMap.BlockInColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablextsKeyMap.BlockInColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded like BlockIn; reading DBNull throws InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property BlockOut() As Boolean
            Get
                Return CType(Me(Me.tablextsKeyMap.BlockOutColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablextsKeyMap.BlockOutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Integer accessor; reading DBNull throws InvalidCastException rather than
        ''' returning 0.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property RevisionsIn() As Integer
            Get
                Return CType(Me(Me.tablextsKeyMap.RevisionsInColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablextsKeyMap.RevisionsInColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Integer accessor, matching RevisionsIn.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property RevisionsOut() As Integer
            Get
                Return CType(Me(Me.tablextsKeyMap.RevisionsOutColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablextsKeyMap.RevisionsOutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Date accessor; no IsCreatedNull helper exists, so DBNull throws on read.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property Created() As Date
            Get
                Return CType(Me(Me.tablextsKeyMap.CreatedColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablextsKeyMap.CreatedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded Date accessor, matching Created.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tablextsKeyMap.LastUpdatedColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablextsKeyMap.LastUpdatedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Date accessor; use IsLastInboundAsOfNull to tell a missing value apart from a
        ''' real date.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastInboundAsOf() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastInboundAsOfColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastInboundAsOf' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablextsKeyMap.LastInboundAsOfColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Date accessor paired with IsLastOutboundAsOfNull and SetLastOutboundAsOfNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastOutboundAsOf() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastOutboundAsOfColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastOutboundAsOf' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablextsKeyMap.LastOutboundAsOfColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Long accessor; a DBNull value throws StrongTypingException instead of reading as
        ''' 0.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastLocalTS() As Long
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastLocalTSColumn), Long)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastLocalTS' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tablextsKeyMap.LastLocalTSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Long accessor with the same null helpers as LastLocalTS.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property LastAlienTS() As Long
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastAlienTSColumn), Long)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastAlienTS' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tablextsKeyMap.LastAlienTSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded byte array accessor; the getter hands back whatever array the column holds, and
        ''' DBNull throws StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property UpdateTS() As Byte()
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.UpdateTSColumn), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UpdateTS' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tablextsKeyMap.UpdateTSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull without any cast, so it never throws for a present column; use it
        ''' before reading sfRecordKey.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IssfRecordKeyNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.sfRecordKeyColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetsfRecordKeyNull()
            ' Convert.DBNull is the DBNull value, so this clears the column, and a later read of
            ' sfRecordKey throws StrongTypingException until a new value is set.
            Me(Me.tablextsKeyMap.sfRecordKeyColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only for DBNull; an empty string counts as not null.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IssfRecordCodeNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.sfRecordCodeColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetsfRecordCodeNull()
            Me(Me.tablextsKeyMap.sfRecordCodeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used to guard the AlienSet getter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsAlienSetNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.AlienSetColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetAlienSetNull()
            Me(Me.tablextsKeyMap.AlienSetColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsAlienPKeyNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.AlienPKeyColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetAlienPKeyNull()
            Me(Me.tablextsKeyMap.AlienPKeyColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used to guard the AlienKey getter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsAlienKeyNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.AlienKeyColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetAlienKeyNull()
            Me(Me.tablextsKeyMap.AlienKeyColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsAlienCompoundPartsNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.AlienCompoundPartsColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetAlienCompoundPartsNull()
            Me(Me.tablextsKeyMap.AlienCompoundPartsColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsAlienLinkNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.AlienLinkColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetAlienLinkNull()
            Me(Me.tablextsKeyMap.AlienLinkColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for LastInboundAsOf; True means no date is stored.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsLastInboundAsOfNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.LastInboundAsOfColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetLastInboundAsOfNull()
            Me(Me.tablextsKeyMap.LastInboundAsOfColumn) = System.Convert.DBNull
        End Sub

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsLastOutboundAsOfNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.LastOutboundAsOfColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetLastOutboundAsOfNull()
            Me(Me.tablextsKeyMap.LastOutboundAsOfColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for LastLocalTS; True means the getter would throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsLastLocalTSNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.LastLocalTSColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetLastLocalTSNull()
            Me(Me.tablextsKeyMap.LastLocalTSColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for LastAlienTS; True means the getter would throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsLastAlienTSNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.LastAlienTSColumn)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetLastAlienTSNull()
            Me(Me.tablextsKeyMap.LastAlienTSColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for UpdateTS, used before reading the byte array.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.UpdateTSColumn)
        End Function

    End Class

End Class
