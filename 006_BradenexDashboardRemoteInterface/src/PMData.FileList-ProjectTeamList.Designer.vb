Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FileListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddFileListRow(ByVal Rank As Integer, ByVal DocKey As System.Guid, ByVal DocReference As System.Guid, ByVal SourceContact As System.Guid, ByVal AltFileContact As System.Guid, ByVal ContainerKey As System.Guid, ByVal FromUser As System.Guid, ByVal CatType As System.Guid, ByVal Keyword As String, ByVal Other As String, ByVal FileName As String, ByVal SourceDocNo As String, ByVal SourceBatchNo As String, ByVal ReferenceDate As Date, ByVal FileType As String, ByVal Project As String, ByVal DivisionID As String, ByVal GeoLat As Decimal, ByVal GeoLng As Decimal, ByVal Confidential As Boolean, ByVal Vendor As String, ByVal Customer As String, ByVal Employee As String, ByVal UpdateTS() As Byte, ByVal FileVerKey As System.Guid, ByVal RevID As Short, ByVal SourceRevision As String, ByVal Cataloged As Date, ByVal DataHash As String, ByVal BinSize As Long, ByVal ApprRevId As Short, ByVal LastRevId As Short, ByVal CheckOutUser As System.Guid, ByVal CheckOutStatus As String, ByVal CheckedOut As Date, ByVal CheckedIn As Date, ByVal Expires As Date, ByVal CheckoutUpdateTS() As Byte) As FileListRow
            Dim rowFileListRow As FileListRow = CType(Me.NewRow,FileListRow)
            Dim columnValuesArray() As Object = New Object() {Rank, DocKey, DocReference, SourceContact, AltFileContact, ContainerKey, FromUser, CatType, Keyword, Other, FileName, SourceDocNo, SourceBatchNo, ReferenceDate, FileType, Project, DivisionID, GeoLat, GeoLng, Confidential, Vendor, Customer, Employee, UpdateTS, FileVerKey, RevID, SourceRevision, Cataloged, DataHash, BinSize, ApprRevId, LastRevId, CheckOutUser, CheckOutStatus, CheckedOut, CheckedIn, Expires, CheckoutUpdateTS}
            rowFileListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFileListRow)
            Return rowFileListRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocKey(ByVal DocKey As System.Guid) As FileListRow
            Return CType(Me.Rows.Find(New Object() {DocKey}),FileListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileListDataTable = CType(MyBase.Clone,FileListDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileListDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnDocKey = MyBase.Columns("DocKey")
            Me.columnDocReference = MyBase.Columns("DocReference")
            Me.columnSourceContact = MyBase.Columns("SourceContact")
            Me.columnAltFileContact = MyBase.Columns("AltFileContact")
            Me.columnContainerKey = MyBase.Columns("ContainerKey")
            Me.columnFromUser = MyBase.Columns("FromUser")
            Me.columnCatType = MyBase.Columns("CatType")
            Me.columnKeyword = MyBase.Columns("Keyword")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnSourceDocNo = MyBase.Columns("SourceDocNo")
            Me.columnSourceBatchNo = MyBase.Columns("SourceBatchNo")
            Me.columnReferenceDate = MyBase.Columns("ReferenceDate")
            Me.columnFileType = MyBase.Columns("FileType")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnGeoLat = MyBase.Columns("GeoLat")
            Me.columnGeoLng = MyBase.Columns("GeoLng")
            Me.columnConfidential = MyBase.Columns("Confidential")
            Me.columnVendor = MyBase.Columns("Vendor")
            Me.columnCustomer = MyBase.Columns("Customer")
            Me.columnEmployee = MyBase.Columns("Employee")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnFileVerKey = MyBase.Columns("FileVerKey")
            Me.columnRevID = MyBase.Columns("RevID")
            Me.columnSourceRevision = MyBase.Columns("SourceRevision")
            Me.columnCataloged = MyBase.Columns("Cataloged")
            Me.columnDataHash = MyBase.Columns("DataHash")
            Me.columnBinSize = MyBase.Columns("BinSize")
            Me.columnApprRevId = MyBase.Columns("ApprRevId")
            Me.columnLastRevId = MyBase.Columns("LastRevId")
            Me.columnCheckOutUser = MyBase.Columns("CheckOutUser")
            Me.columnCheckOutStatus = MyBase.Columns("CheckOutStatus")
            Me.columnCheckedOut = MyBase.Columns("CheckedOut")
            Me.columnCheckedIn = MyBase.Columns("CheckedIn")
            Me.columnExpires = MyBase.Columns("Expires")
            Me.columnCheckoutUpdateTS = MyBase.Columns("CheckoutUpdateTS")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnDocKey = New Global.System.Data.DataColumn("DocKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocKey)
            Me.columnDocReference = New Global.System.Data.DataColumn("DocReference", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocReference)
            Me.columnSourceContact = New Global.System.Data.DataColumn("SourceContact", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceContact)
            Me.columnAltFileContact = New Global.System.Data.DataColumn("AltFileContact", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltFileContact)
            Me.columnContainerKey = New Global.System.Data.DataColumn("ContainerKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerKey)
            Me.columnFromUser = New Global.System.Data.DataColumn("FromUser", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromUser)
            Me.columnCatType = New Global.System.Data.DataColumn("CatType", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatType)
            Me.columnKeyword = New Global.System.Data.DataColumn("Keyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyword)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnSourceDocNo = New Global.System.Data.DataColumn("SourceDocNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocNo)
            Me.columnSourceBatchNo = New Global.System.Data.DataColumn("SourceBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBatchNo)
            Me.columnReferenceDate = New Global.System.Data.DataColumn("ReferenceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceDate)
            Me.columnFileType = New Global.System.Data.DataColumn("FileType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnDivisionID = New Global.System.Data.DataColumn("DivisionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnGeoLat = New Global.System.Data.DataColumn("GeoLat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeoLat)
            Me.columnGeoLng = New Global.System.Data.DataColumn("GeoLng", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeoLng)
            Me.columnConfidential = New Global.System.Data.DataColumn("Confidential", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfidential)
            Me.columnVendor = New Global.System.Data.DataColumn("Vendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor)
            Me.columnCustomer = New Global.System.Data.DataColumn("Customer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomer)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnFileVerKey = New Global.System.Data.DataColumn("FileVerKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileVerKey)
            Me.columnRevID = New Global.System.Data.DataColumn("RevID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevID)
            Me.columnSourceRevision = New Global.System.Data.DataColumn("SourceRevision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceRevision)
            Me.columnCataloged = New Global.System.Data.DataColumn("Cataloged", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCataloged)
            Me.columnDataHash = New Global.System.Data.DataColumn("DataHash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataHash)
            Me.columnBinSize = New Global.System.Data.DataColumn("BinSize", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBinSize)
            Me.columnApprRevId = New Global.System.Data.DataColumn("ApprRevId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprRevId)
            Me.columnLastRevId = New Global.System.Data.DataColumn("LastRevId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRevId)
            Me.columnCheckOutUser = New Global.System.Data.DataColumn("CheckOutUser", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutUser)
            Me.columnCheckOutStatus = New Global.System.Data.DataColumn("CheckOutStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutStatus)
            Me.columnCheckedOut = New Global.System.Data.DataColumn("CheckedOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckedOut)
            Me.columnCheckedIn = New Global.System.Data.DataColumn("CheckedIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckedIn)
            Me.columnExpires = New Global.System.Data.DataColumn("Expires", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpires)
            Me.columnCheckoutUpdateTS = New Global.System.Data.DataColumn("CheckoutUpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckoutUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey24", New Global.System.Data.DataColumn() {Me.columnDocKey}, true))
            Me.columnRank.ReadOnly = true
            Me.columnDocKey.AllowDBNull = false
            Me.columnDocKey.Unique = true
            Me.columnFromUser.AllowDBNull = false
            Me.columnFileType.AllowDBNull = false
            Me.columnConfidential.AllowDBNull = false
            Me.columnVendor.ReadOnly = true
            Me.columnCustomer.ReadOnly = true
            Me.columnEmployee.ReadOnly = true
            Me.columnUpdateTS.ReadOnly = true
            Me.columnFileVerKey.AllowDBNull = false
            Me.columnRevID.AllowDBNull = false
            Me.columnCataloged.AllowDBNull = false
            Me.columnDataHash.AllowDBNull = false
            Me.columnApprRevId.AllowDBNull = false
            Me.columnApprRevId.ReadOnly = true
            Me.columnLastRevId.AllowDBNull = false
            Me.columnLastRevId.ReadOnly = true
            Me.columnCheckOutUser.ReadOnly = true
            Me.columnCheckOutStatus.ReadOnly = true
            Me.columnCheckedOut.ReadOnly = true
            Me.columnCheckedIn.ReadOnly = true
            Me.columnCheckoutUpdateTS.ReadOnly = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFileListRow() As FileListRow
            Return CType(Me.NewRow,FileListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FileListRowChangedEvent) Is Nothing) Then
                RaiseEvent FileListRowChanged(Me, New FileListRowChangeEvent(CType(e.Row,FileListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FileListRowChangingEvent) Is Nothing) Then
                RaiseEvent FileListRowChanging(Me, New FileListRowChangeEvent(CType(e.Row,FileListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FileListRowDeletedEvent) Is Nothing) Then
                RaiseEvent FileListRowDeleted(Me, New FileListRowChangeEvent(CType(e.Row,FileListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FileListRowDeletingEvent) Is Nothing) Then
                RaiseEvent FileListRowDeleting(Me, New FileListRowChangeEvent(CType(e.Row,FileListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFileListRow(ByVal row As FileListRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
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
            attribute2.FixedValue = "FileListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProjectTeamListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnUserProjectKey As Global.System.Data.DataColumn

        Private columnUserKey As Global.System.Data.DataColumn

        Private columnUserName As Global.System.Data.DataColumn

        Private columnTitle As Global.System.Data.DataColumn

        Private columnCompany As Global.System.Data.DataColumn

        Private columnemail As Global.System.Data.DataColumn

        Private columnUsePhone As Global.System.Data.DataColumn

        Private columnPhone As Global.System.Data.DataColumn

        Private columnCell As Global.System.Data.DataColumn

        Private columnFamiliarName As Global.System.Data.DataColumn

        Private columnContactProject As Global.System.Data.DataColumn

        Private columnRoleDescription As Global.System.Data.DataColumn

        Private columnResponsibility As Global.System.Data.DataColumn

        Private columnRoleName As Global.System.Data.DataColumn

        Private columnStarting As Global.System.Data.DataColumn

        Private columnEnding As Global.System.Data.DataColumn

        Private columnTeamList As Global.System.Data.DataColumn

        Private columnIsPublic As Global.System.Data.DataColumn

        Private columnActive As Global.System.Data.DataColumn

        Private columnUserNotPublic As Global.System.Data.DataColumn

        Private columnUserNotActive As Global.System.Data.DataColumn

        Private columnWebURL As Global.System.Data.DataColumn

        Private columncsAmount As Global.System.Data.DataColumn

        Private columncsValue As Global.System.Data.DataColumn

        Private columncsQty As Global.System.Data.DataColumn

        Private columncsNumber As Global.System.Data.DataColumn

        Private columncsCheck As Global.System.Data.DataColumn

        Private columncsFlag As Global.System.Data.DataColumn

        Private columncsNote As Global.System.Data.DataColumn

        Private columncsCode As Global.System.Data.DataColumn

        Private columncsString016 As Global.System.Data.DataColumn

        Private columncsString030 As Global.System.Data.DataColumn

        Private columncsString040 As Global.System.Data.DataColumn

        Private columncsString050 As Global.System.Data.DataColumn

        Private columncsString060 As Global.System.Data.DataColumn

        Private columncsString080 As Global.System.Data.DataColumn

        Private columncsString100 As Global.System.Data.DataColumn

        Private columncsString120 As Global.System.Data.DataColumn

        Private columncsString240 As Global.System.Data.DataColumn

        Private columncsContactKey As Global.System.Data.DataColumn

        Private columncsKey As Global.System.Data.DataColumn

        Private columncsDate As Global.System.Data.DataColumn

        Private columncsWhen As Global.System.Data.DataColumn

        Private columnPictureURL As Global.System.Data.DataColumn

        Private columnUpdateTS As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectTeamList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserProjectKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserProjectKey
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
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
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FamiliarNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamiliarName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactProject
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResponsibilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsibility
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
        Public ReadOnly Property StartingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStarting
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnding
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeamListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeamList
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsPublicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPublic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNotPublicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserNotPublic
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNotActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserNotActive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WebURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebURL
            End Get
        End Property

    End Class

End Class
