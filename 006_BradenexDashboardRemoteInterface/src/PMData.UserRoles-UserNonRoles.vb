' Defines two typed tables inside the PMData dataset: one holds rows keyed by RoleUserKey and tied
' to a parent UserDetail row through UserKey, and a narrower one holds rows keyed by UCRoleKey
' with only the role columns. Each table builds its columns and primary-key constraint in
' InitClass when constructed fresh, and rebinds its column fields by name in InitVars after
' cloning or deserialization, so the column names used in both methods must stay identical. New
' rows come from NewRow, which the base table routes through NewRowFromBuilder to get the typed
' row class; they are then filled via ItemArray in column order and added to Rows. Row events from
' the base table are re-raised as typed events, and GetTypedTableSchema supplies the XML schema
' used when a table is serialized on its own.
Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UserRolesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a complete row in one call: the values are placed in an array whose order must
        ''' match the column order created in InitClass, because ItemArray assigns by position. The
        ''' UserKey slot at index 1 starts as Nothing and is filled from the parent row only when
        ''' one is given. Adding a row whose RoleUserKey already exists fails on the primary-key
        ''' constraint, so nothing is added in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUserRolesRow(ByVal RoleUserKey As System.Guid, ByVal parentUserDetailRowByUserDetailUserRoles As UserDetailRow, ByVal UCRoleKey As System.Guid, ByVal DocType As System.Guid, ByVal DocReference As System.Guid, ByVal DocMasterKey As System.Guid, ByVal DivisionID As String, ByVal Project As String, ByVal ProgramID As String, ByVal UpdateTS() As Byte, ByVal RoleName As String, ByVal Description As String, ByVal ConditionsAllowed As Integer, ByVal TeamCount As Integer) As UserRolesRow
            Dim rowUserRolesRow As UserRolesRow = CType(Me.NewRow,UserRolesRow)
            Dim columnValuesArray() As Object = New Object() {RoleUserKey, Nothing, UCRoleKey, DocType, DocReference, DocMasterKey, DivisionID, Project, ProgramID, UpdateTS, RoleName, Description, ConditionsAllowed, TeamCount}
            ' With no parent row the UserKey entry stays Nothing, and ItemArray leaves that column
            ' at its default. Because InitClass marks UserKey as not nullable, the Rows.Add below
            ' then rejects the row.
            If (Not (parentUserDetailRowByUserDetailUserRoles) Is Nothing) Then
                ' Takes the parent row's first column as the key value for UserKey; this relies on
                ' the parent table's key being its column 0.
                columnValuesArray(1) = parentUserDetailRowByUserDetailUserRoles(0)
            End If
            ' The row is still detached here, so the values are stored without firing the table's
            ' change events; the events fire once the row is added on the next line.
            rowUserRolesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserRolesRow)
            Return rowUserRolesRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key. Rows.Find works only because InitClass registers
        ''' RoleUserKey as the primary key, and it returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRoleUserKey(ByVal RoleUserKey As System.Guid) As UserRolesRow
            Return CType(Me.Rows.Find(New Object() {RoleUserKey}),UserRolesRow)
        End Function
        
        ''' <summary>
        ''' Lets the table be used directly in a For Each loop; the items are the typed rows, since
        ''' every row the table creates goes through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into a new instance made by CreateInstance, but the typed
        ''' column fields of that copy are not yet set. InitVars rebinds them to the copy's own
        ''' columns, without which the column properties of the clone would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserRolesDataTable = CType(MyBase.Clone,UserRolesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class's Clone and Copy produce this typed table instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserRolesDataTable()
        End Function
        
        ''' <summary>
        ''' Points each column field at the existing column of the same name. It is used when the
        ''' columns already exist, as after Clone or deserialization, and a renamed column would
        ''' leave its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRoleUserKey = MyBase.Columns("RoleUserKey")
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnUCRoleKey = MyBase.Columns("UCRoleKey")
            Me.columnDocType = MyBase.Columns("DocType")
            Me.columnDocReference = MyBase.Columns("DocReference")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnProgramID = MyBase.Columns("ProgramID")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnRoleName = MyBase.Columns("RoleName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnConditionsAllowed = MyBase.Columns("ConditionsAllowed")
            Me.columnTeamCount = MyBase.Columns("TeamCount")
        End Sub
        
        ''' <summary>
        ''' Creates the columns for a fresh table in the fixed order that AddUserRolesRow relies on,
        ''' then applies the key, nullability and read-only rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRoleUserKey = New Global.System.Data.DataColumn("RoleUserKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleUserKey)
            Me.columnUserKey = New Global.System.Data.DataColumn("UserKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnUCRoleKey = New Global.System.Data.DataColumn("UCRoleKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCRoleKey)
            Me.columnDocType = New Global.System.Data.DataColumn("DocType", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocType)
            Me.columnDocReference = New Global.System.Data.DataColumn("DocReference", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocReference)
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnDivisionID = New Global.System.Data.DataColumn("DivisionID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnProgramID = New Global.System.Data.DataColumn("ProgramID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramID)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnRoleName = New Global.System.Data.DataColumn("RoleName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnConditionsAllowed = New Global.System.Data.DataColumn("ConditionsAllowed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConditionsAllowed)
            Me.columnTeamCount = New Global.System.Data.DataColumn("TeamCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeamCount)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' FindByRoleUserKey and Rows.Find depend on; a second row with the same RoleUserKey
            ' raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey29", New Global.System.Data.DataColumn() {Me.columnRoleUserKey}, true))
            Me.columnRoleUserKey.AllowDBNull = false
            Me.columnRoleUserKey.Unique = true
            Me.columnUserKey.AllowDBNull = false
            Me.columnUCRoleKey.AllowDBNull = false
            ' Sets only the display caption; the column is still found by its name ProgramID in
            ' InitVars and in ItemArray order.
            Me.columnProgramID.Caption = "Project"
            ' Read-only columns reject edits once a row belongs to the table, so these values are
            ' meant to be set when the row is loaded rather than changed afterwards.
            Me.columnUpdateTS.ReadOnly = true
            Me.columnRoleName.AllowDBNull = false
            Me.columnRoleName.ReadOnly = true
            Me.columnDescription.ReadOnly = true
            Me.columnConditionsAllowed.ReadOnly = true
            Me.columnTeamCount.AllowDBNull = false
            Me.columnTeamCount.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with default values; it must be filled in and passed to
        ''' Rows.Add before it belongs to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUserRolesRow() As UserRolesRow
            Return CType(Me.NewRow,UserRolesRow)
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a row object, so that every row in this table
        ''' is a UserRolesRow and the casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserRolesRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserRolesRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so that its own change handling is complete before the typed
        ''' UserRolesRowChanged event is raised with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UserRolesRowChanged(Me, New UserRolesRowChangeEvent(CType(e.Row,UserRolesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The typed Changing event fires after the base handler, still before the change is
        ''' committed, so a handler that throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UserRolesRowChanging(Me, New UserRolesRowChangeEvent(CType(e.Row,UserRolesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row is marked deleted; a handler that reads column values should
        ''' use the Original version, since the current values are no longer readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UserRolesRowDeleted(Me, New UserRolesRowChangeEvent(CType(e.Row,UserRolesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the row is marked deleted, so handlers still see the current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UserRolesRowDeleting(Me, New UserRolesRowChangeEvent(CType(e.Row,UserRolesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so no delete is recorded for a later update of the data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUserRolesRow(ByVal row As UserRolesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type used for this table when it is serialized on its own: a sequence
        ''' allowing any XML Schema elements, followed by a required diffgram element, plus fixed
        ''' attributes that name the dataset namespace and the table type. It also makes sure the
        ''' full PMData schema is in the given schema set, adding it only if no identical one is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway PMData instance, used only to read its namespace and its serializable
            ' schema.
            Dim ds As PMData = New PMData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded elements from the XML Schema namespace, so the inline schema is
            ' optional and may repeat.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required; MaxOccurs is left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UserRolesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Before adding, each schema already registered under the same target namespace is
            ' compared with this dataset's schema, byte for byte in serialized form. If one
            ' matches, the set already holds an identical schema and the type is returned without
            ' adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The same stream is reused for each candidate, so it is emptied before
                        ' the next schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized lengths cannot match, so the byte
                        ' comparison runs only when the lengths are equal. For example, two
                        ' 512-byte writes are compared byte by byte, while a 512-byte and a
                        ' 530-byte write are skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first pair of bytes that
                            ' differ or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the loop ran through the whole stream
                            ' and the candidate counts as identical.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed even when the loop returns early from inside the
                    ' Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema is registered for the namespace or none of those registered
            ' matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UserNonRolesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass for a new table or by InitVars for a cloned or
        ''' deserialized one; the column properties below return them directly.
        ''' </summary>
        Private columnUCRoleKey As Global.System.Data.DataColumn
        
        Private columnRoleName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnConditionsAllowed As Global.System.Data.DataColumn
        
        Private columnTeamCount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Marking the construction with BeginInit and EndInit holds back constraint and schema
        ''' checks until InitClass has added all columns and the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserNonRoles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table settings from an existing table. CaseSensitive, Locale and Namespace are
        ''' set only when they differ from the owning dataset's, because setting them explicitly
        ''' would stop this table from following the dataset's values. This constructor reads
        ''' table.DataSet, so it expects the source table to belong to a dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        ''' Deserialization constructor: the base restores the columns and rows from the serialized
        ''' data, and InitVars then binds the typed column fields to those columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UCRoleKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCRoleKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConditionsAllowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConditionsAllowed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeamCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeamCount
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers; it simply reports the number of rows, including any that are
        ''' marked deleted but not yet accepted.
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
        ''' Positional access cast to the typed row; an index outside 0 to Count - 1 throws as it
        ''' would for Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserNonRolesRow
            Get
                Return CType(Me.Rows(index),UserNonRolesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserNonRolesRowChanging As UserNonRolesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserNonRolesRowChanged As UserNonRolesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserNonRolesRowDeleting As UserNonRolesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UserNonRolesRowDeleted As UserNonRolesRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example by NewUserNonRolesRow; a row
        ''' that belongs to another table is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUserNonRolesRow(ByVal row As UserNonRolesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The five values go into the row by position, so their order must match the column order
        ''' created in InitClass. A duplicate UCRoleKey is rejected by the primary-key constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUserNonRolesRow(ByVal UCRoleKey As System.Guid, ByVal RoleName As String, ByVal Description As String, ByVal ConditionsAllowed As Integer, ByVal TeamCount As Integer) As UserNonRolesRow
            Dim rowUserNonRolesRow As UserNonRolesRow = CType(Me.NewRow,UserNonRolesRow)
            Dim columnValuesArray() As Object = New Object() {UCRoleKey, RoleName, Description, ConditionsAllowed, TeamCount}
            rowUserNonRolesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserNonRolesRow)
            Return rowUserNonRolesRow
        End Function
        
        ''' <summary>
        ''' Works because InitClass makes UCRoleKey the primary key, and returns Nothing when no row
        ''' has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUCRoleKey(ByVal UCRoleKey As System.Guid) As UserNonRolesRow
            Return CType(Me.Rows.Find(New Object() {UCRoleKey}),UserNonRolesRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the typed rows directly, so the table can be the source of a For Each loop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base copies the schema, InitVars points the clone's column fields at the
        ''' clone's own columns rather than leaving them unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserNonRolesDataTable = CType(MyBase.Clone,UserNonRolesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy so that copies are UserNonRolesDataTable instances and
        ''' the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserNonRolesDataTable()
        End Function
        
        ''' <summary>
        ''' Lookup is by column name, so these names must stay in step with those created in
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUCRoleKey = MyBase.Columns("UCRoleKey")
            Me.columnRoleName = MyBase.Columns("RoleName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnConditionsAllowed = MyBase.Columns("ConditionsAllowed")
            Me.columnTeamCount = MyBase.Columns("TeamCount")
        End Sub
        
        ''' <summary>
        ''' Column order here sets the position each value takes in AddUserNonRolesRow's ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUCRoleKey = New Global.System.Data.DataColumn("UCRoleKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCRoleKey)
            Me.columnRoleName = New Global.System.Data.DataColumn("RoleName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnConditionsAllowed = New Global.System.Data.DataColumn("ConditionsAllowed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConditionsAllowed)
            Me.columnTeamCount = New Global.System.Data.DataColumn("TeamCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeamCount)
            ' The True flag makes UCRoleKey the primary key, which FindByUCRoleKey and Rows.Find
            ' depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey28", New Global.System.Data.DataColumn() {Me.columnUCRoleKey}, true))
            Me.columnUCRoleKey.AllowDBNull = false
            Me.columnUCRoleKey.Unique = true
            Me.columnRoleName.AllowDBNull = false
            ' Unlike the other table, RoleName and Description stay editable here; only
            ' ConditionsAllowed and TeamCount are read-only once a row is in the table.
            Me.columnConditionsAllowed.ReadOnly = true
            Me.columnTeamCount.AllowDBNull = false
            Me.columnTeamCount.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; it is not part of the table until it is passed to
        ''' AddUserNonRolesRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUserNonRolesRow() As UserNonRolesRow
            Return CType(Me.NewRow,UserNonRolesRow)
        End Function
        
        ''' <summary>
        ''' Ensures every row created by the base class is a UserNonRolesRow, which the typed casts
        ''' in this class rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserNonRolesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserNonRolesRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, then raises the typed UserNonRolesRowChanged event with
        ''' the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UserNonRolesRowChanged(Me, New UserNonRolesRowChangeEvent(CType(e.Row,UserNonRolesRow), e.Action))
        End Sub
        
    End Class
    
End Class
