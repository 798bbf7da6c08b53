Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocAttachedFileDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAttachedFileRowChanging As DocAttachedFileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAttachedFileRowChanged As DocAttachedFileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAttachedFileRowDeleting As DocAttachedFileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAttachedFileRowDeleted As DocAttachedFileRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocAttachedFileRow(ByVal row As DocAttachedFileRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocAttachedFileRow( _
                    ByVal DocAttachKey As System.Guid,  _
                    ByVal parentDocMasterDetailRowByDocMasterAttachedFiles As DocMasterDetailRow,  _
                    ByVal DocKey As System.Guid,  _
                    ByVal AttachedDocMaster As System.Guid,  _
                    ByVal LinkedItemKey As System.Guid,  _
                    ByVal AttachedItemNumber As String,  _
                    ByVal Note As String,  _
                    ByVal FromUser As System.Guid,  _
                    ByVal FromRouteID As System.Guid,  _
                    ByVal Created As Date,  _
                    ByVal AttachedRevID As Short,  _
                    ByVal AccessLevel As String,  _
                    ByVal MailRoute As String,  _
                    ByVal AttachSeq As Integer,  _
                    ByVal UpdateTS() As Byte,  _
                    ByVal DocReference As System.Guid,  _
                    ByVal CatType As System.Guid,  _
                    ByVal Status As String,  _
                    ByVal CostImpact As Decimal,  _
                    ByVal ResponsibleName As String,  _
                    ByVal RelationshipType As String,  _
                    ByVal ContainerKey As System.Guid,  _
                    ByVal FileName As String,  _
                    ByVal keyword As String,  _
                    ByVal Other As String,  _
                    ByVal SourceDocNo As String,  _
                    ByVal SourceBatchNo As String,  _
                    ByVal ReferenceDate As Date,  _
                    ByVal FileType As String,  _
                    ByVal Project As String,  _
                    ByVal DivisionID As String,  _
                    ByVal SourceContact As System.Guid,  _
                    ByVal ApprRevID As Short,  _
                    ByVal LastRevID As Short,  _
                    ByVal SourceRevision As String,  _
                    ByVal DataHash As String,  _
                    ByVal Cataloged As Date,  _
                    ByVal BinSize As Integer,  _
                    ByVal sfGenerated As Boolean,  _
                    ByVal RefreshBookmarks As Boolean,  _
                    ByVal HasSignTabs As Boolean,  _
                    ByVal Confidential As Boolean,  _
                    ByVal IsInherited As Boolean,  _
                    ByVal CloudSync As Boolean,  _
                    ByVal CloudBlockIn As Boolean,  _
                    ByVal CloudBlockOut As Boolean,  _
                    ByVal LastSyncDir As String,  _
                    ByVal LastSync As Date,  _
                    ByVal TDKeyMapKey As System.Guid,  _
                    ByVal DocLinks As Integer,  _
                    ByVal RCLinks As Integer,  _
                    ByVal CheckOutUser As System.Guid,  _
                    ByVal CheckOutStatus As String,  _
                    ByVal CheckedOut As Date,  _
                    ByVal CheckedIn As Date,  _
                    ByVal Expires As Date,  _
                    ByVal CheckoutUpdateTS() As Byte) As DocAttachedFileRow
            Dim rowDocAttachedFileRow As DocAttachedFileRow = CType(Me.NewRow,DocAttachedFileRow)
            Dim columnValuesArray() As Object = New Object() {DocAttachKey, Nothing, DocKey, AttachedDocMaster, LinkedItemKey, AttachedItemNumber, Note, FromUser, FromRouteID, Created, AttachedRevID, AccessLevel, MailRoute, AttachSeq, UpdateTS, DocReference, CatType, Status, CostImpact, ResponsibleName, RelationshipType, ContainerKey, FileName, keyword, Other, SourceDocNo, SourceBatchNo, ReferenceDate, FileType, Project, DivisionID, SourceContact, ApprRevID, LastRevID, SourceRevision, DataHash, Cataloged, BinSize, sfGenerated, RefreshBookmarks, HasSignTabs, Confidential, IsInherited, CloudSync, CloudBlockIn, CloudBlockOut, LastSyncDir, LastSync, TDKeyMapKey, DocLinks, RCLinks, CheckOutUser, CheckOutStatus, CheckedOut, CheckedIn, Expires, CheckoutUpdateTS}
            If (Not (parentDocMasterDetailRowByDocMasterAttachedFiles) Is Nothing) Then
                columnValuesArray(1) = parentDocMasterDetailRowByDocMasterAttachedFiles(0)
            End If
            rowDocAttachedFileRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocAttachedFileRow)
            Return rowDocAttachedFileRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocAttachKey(ByVal DocAttachKey As System.Guid) As DocAttachedFileRow
            Return CType(Me.Rows.Find(New Object() {DocAttachKey}),DocAttachedFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocAttachedFileDataTable = CType(MyBase.Clone,DocAttachedFileDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocAttachedFileDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocAttachKey = MyBase.Columns("DocAttachKey")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnDocKey = MyBase.Columns("DocKey")
            Me.columnAttachedDocMaster = MyBase.Columns("AttachedDocMaster")
            Me.columnLinkedItemKey = MyBase.Columns("LinkedItemKey")
            Me.columnAttachedItemNumber = MyBase.Columns("AttachedItemNumber")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnFromUser = MyBase.Columns("FromUser")
            Me.columnFromRouteID = MyBase.Columns("FromRouteID")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnAttachedRevID = MyBase.Columns("AttachedRevID")
            Me.columnAccessLevel = MyBase.Columns("AccessLevel")
            Me.columnMailRoute = MyBase.Columns("MailRoute")
            Me.columnAttachSeq = MyBase.Columns("AttachSeq")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnDocReference = MyBase.Columns("DocReference")
            Me.columnCatType = MyBase.Columns("CatType")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCostImpact = MyBase.Columns("CostImpact")
            Me.columnResponsibleName = MyBase.Columns("ResponsibleName")
            Me.columnRelationshipType = MyBase.Columns("RelationshipType")
            Me.columnContainerKey = MyBase.Columns("ContainerKey")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnkeyword = MyBase.Columns("KeyWord")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnSourceDocNo = MyBase.Columns("SourceDocNo")
            Me.columnSourceBatchNo = MyBase.Columns("SourceBatchNo")
            Me.columnReferenceDate = MyBase.Columns("ReferenceDate")
            Me.columnFileType = MyBase.Columns("FileType")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnSourceContact = MyBase.Columns("SourceContact")
            Me.columnApprRevID = MyBase.Columns("ApprRevId")
            Me.columnLastRevID = MyBase.Columns("LastRevId")
            Me.columnSourceRevision = MyBase.Columns("SourceRevision")
            Me.columnDataHash = MyBase.Columns("DataHash")
            Me.columnCataloged = MyBase.Columns("Cataloged")
            Me.columnBinSize = MyBase.Columns("BinSize")
            Me.columnsfGenerated = MyBase.Columns("sfGenerated")
            Me.columnRefreshBookmarks = MyBase.Columns("RefreshBookmarks")
            Me.columnHasSignTabs = MyBase.Columns("HasSignTabs")
            Me.columnConfidential = MyBase.Columns("Confidential")
            Me.columnIsInherited = MyBase.Columns("IsInherited")
            Me.columnCloudSync = MyBase.Columns("CloudSync")
            Me.columnCloudBlockIn = MyBase.Columns("CloudBlockIn")
            Me.columnCloudBlockOut = MyBase.Columns("CloudBlockOut")
            Me.columnLastSyncDir = MyBase.Columns("LastSyncDir")
            Me.columnLastSync = MyBase.Columns("LastSync")
            Me.columnTDKeyMapKey = MyBase.Columns("TDKeyMapKey")
            Me.columnDocLinks = MyBase.Columns("DocLinks")
            Me.columnRCLinks = MyBase.Columns("RCLinks")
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
            Me.columnDocAttachKey = New Global.System.Data.DataColumn("DocAttachKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocAttachKey)
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnDocKey = New Global.System.Data.DataColumn("DocKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocKey)
            Me.columnAttachedDocMaster = New Global.System.Data.DataColumn("AttachedDocMaster", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachedDocMaster)
            Me.columnLinkedItemKey = New Global.System.Data.DataColumn("LinkedItemKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedItemKey)
            Me.columnAttachedItemNumber = New Global.System.Data.DataColumn("AttachedItemNumber", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachedItemNumber)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnFromUser = New Global.System.Data.DataColumn("FromUser", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromUser)
            Me.columnFromRouteID = New Global.System.Data.DataColumn("FromRouteID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromRouteID)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnAttachedRevID = New Global.System.Data.DataColumn("AttachedRevID", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachedRevID)
            Me.columnAccessLevel = New Global.System.Data.DataColumn("AccessLevel", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessLevel)
            Me.columnMailRoute = New Global.System.Data.DataColumn("MailRoute", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailRoute)
            Me.columnAttachSeq = New Global.System.Data.DataColumn("AttachSeq", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachSeq)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnDocReference = New Global.System.Data.DataColumn("DocReference", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocReference)
            Me.columnCatType = New Global.System.Data.DataColumn("CatType", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatType)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCostImpact = New Global.System.Data.DataColumn("CostImpact", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostImpact)
            Me.columnResponsibleName = New Global.System.Data.DataColumn("ResponsibleName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsibleName)
            Me.columnRelationshipType = New Global.System.Data.DataColumn("RelationshipType", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationshipType)
            Me.columnContainerKey = New Global.System.Data.DataColumn("ContainerKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerKey)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnkeyword = New Global.System.Data.DataColumn("KeyWord", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnkeyword.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "keyword")
            Me.columnkeyword.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "keywordColumn")
            Me.columnkeyword.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnkeyword")
            Me.columnkeyword.ExtendedProperties.Add("Generator_UserColumnName", "KeyWord")
            MyBase.Columns.Add(Me.columnkeyword)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnSourceDocNo = New Global.System.Data.DataColumn("SourceDocNo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocNo)
            Me.columnSourceBatchNo = New Global.System.Data.DataColumn("SourceBatchNo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBatchNo)
            Me.columnReferenceDate = New Global.System.Data.DataColumn("ReferenceDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceDate)
            Me.columnFileType = New Global.System.Data.DataColumn("FileType", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnDivisionID = New Global.System.Data.DataColumn("DivisionID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnSourceContact = New Global.System.Data.DataColumn("SourceContact", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceContact)
            Me.columnApprRevID = New Global.System.Data.DataColumn("ApprRevId", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.columnApprRevID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "ApprRevID")
            Me.columnApprRevID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ApprRevIDColumn")
            Me.columnApprRevID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnApprRevID")
            Me.columnApprRevID.ExtendedProperties.Add("Generator_UserColumnName", "ApprRevId")
            MyBase.Columns.Add(Me.columnApprRevID)
            Me.columnLastRevID = New Global.System.Data.DataColumn("LastRevId", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.columnLastRevID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "LastRevID")
            Me.columnLastRevID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "LastRevIDColumn")
            Me.columnLastRevID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnLastRevID")
            Me.columnLastRevID.ExtendedProperties.Add("Generator_UserColumnName", "LastRevId")
            MyBase.Columns.Add(Me.columnLastRevID)
            Me.columnSourceRevision = New Global.System.Data.DataColumn("SourceRevision", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceRevision)
            Me.columnDataHash = New Global.System.Data.DataColumn("DataHash", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataHash)
            Me.columnCataloged = New Global.System.Data.DataColumn("Cataloged", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCataloged)
            Me.columnBinSize = New Global.System.Data.DataColumn("BinSize", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBinSize)
            Me.columnsfGenerated = New Global.System.Data.DataColumn("sfGenerated", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsfGenerated)
            Me.columnRefreshBookmarks = New Global.System.Data.DataColumn("RefreshBookmarks", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefreshBookmarks)
            Me.columnHasSignTabs = New Global.System.Data.DataColumn("HasSignTabs", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasSignTabs)
            Me.columnConfidential = New Global.System.Data.DataColumn("Confidential", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfidential)
            Me.columnIsInherited = New Global.System.Data.DataColumn("IsInherited", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInherited)
            Me.columnCloudSync = New Global.System.Data.DataColumn("CloudSync", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudSync)
            Me.columnCloudBlockIn = New Global.System.Data.DataColumn("CloudBlockIn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudBlockIn)
            Me.columnCloudBlockOut = New Global.System.Data.DataColumn("CloudBlockOut", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudBlockOut)
            Me.columnLastSyncDir = New Global.System.Data.DataColumn("LastSyncDir", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSyncDir)
            Me.columnLastSync = New Global.System.Data.DataColumn("LastSync", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSync)
            Me.columnTDKeyMapKey = New Global.System.Data.DataColumn("TDKeyMapKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDKeyMapKey)
            Me.columnDocLinks = New Global.System.Data.DataColumn("DocLinks", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocLinks)
            Me.columnRCLinks = New Global.System.Data.DataColumn("RCLinks", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCLinks)
            Me.columnCheckOutUser = New Global.System.Data.DataColumn("CheckOutUser", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutUser)
            Me.columnCheckOutStatus = New Global.System.Data.DataColumn("CheckOutStatus", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutStatus)
            Me.columnCheckedOut = New Global.System.Data.DataColumn("CheckedOut", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckedOut)
            Me.columnCheckedIn = New Global.System.Data.DataColumn("CheckedIn", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckedIn)
            Me.columnExpires = New Global.System.Data.DataColumn("Expires", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpires)
            Me.columnCheckoutUpdateTS = New Global.System.Data.DataColumn("CheckoutUpdateTS", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckoutUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey13", New Global.System.Data.DataColumn() {Me.columnDocAttachKey}, true))
            Me.columnDocAttachKey.AllowDBNull = false
            Me.columnDocAttachKey.Unique = true
            Me.columnDocMasterKey.AllowDBNull = false
            Me.columnLinkedItemKey.Caption = "AttachedDocMaster"
            Me.columnAttachedItemNumber.ReadOnly = true
            Me.columnAttachedItemNumber.Caption = "Note"
            Me.columnFromUser.AllowDBNull = false
            Me.columnCreated.AllowDBNull = false
            Me.columnAttachedRevID.AllowDBNull = false
            Me.columnAccessLevel.AllowDBNull = false
            Me.columnMailRoute.AllowDBNull = false
            Me.columnAttachSeq.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
            Me.columnDocReference.ReadOnly = true
            Me.columnCatType.ReadOnly = true
            Me.columnStatus.ReadOnly = true
            Me.columnCostImpact.ReadOnly = true
            Me.columnResponsibleName.ReadOnly = true
            Me.columnRelationshipType.ReadOnly = true
            Me.columnContainerKey.ReadOnly = true
            Me.columnFileName.ReadOnly = true
            Me.columnkeyword.ReadOnly = true
            Me.columnkeyword.Caption = "Keyword"
            Me.columnOther.ReadOnly = true
            Me.columnSourceDocNo.ReadOnly = true
            Me.columnSourceBatchNo.ReadOnly = true
            Me.columnReferenceDate.ReadOnly = true
            Me.columnFileType.ReadOnly = true
            Me.columnProject.ReadOnly = true
            Me.columnDivisionID.ReadOnly = true
            Me.columnSourceContact.ReadOnly = true
            Me.columnApprRevID.ReadOnly = true
            Me.columnLastRevID.ReadOnly = true
            Me.columnSourceRevision.ReadOnly = true
            Me.columnDataHash.AllowDBNull = false
            Me.columnDataHash.ReadOnly = true
            Me.columnCataloged.ReadOnly = true
            Me.columnBinSize.AllowDBNull = false
            Me.columnBinSize.ReadOnly = true
            Me.columnBinSize.DefaultValue = CType(0,Integer)
            Me.columnsfGenerated.AllowDBNull = false
            Me.columnsfGenerated.ReadOnly = true
            Me.columnsfGenerated.DefaultValue = CType(false,Boolean)
            Me.columnRefreshBookmarks.AllowDBNull = false
            Me.columnRefreshBookmarks.ReadOnly = true
            Me.columnRefreshBookmarks.DefaultValue = CType(false,Boolean)
            Me.columnHasSignTabs.AllowDBNull = false
            Me.columnHasSignTabs.ReadOnly = true
            Me.columnHasSignTabs.DefaultValue = CType(false,Boolean)
            Me.columnConfidential.AllowDBNull = false
            Me.columnConfidential.ReadOnly = true
            Me.columnConfidential.DefaultValue = CType(false,Boolean)
            Me.columnIsInherited.AllowDBNull = false
            Me.columnIsInherited.ReadOnly = true
            Me.columnIsInherited.Caption = "RefreshBookmarks"
            Me.columnIsInherited.DefaultValue = CType(false,Boolean)
            Me.columnCloudSync.AllowDBNull = false
            Me.columnCloudSync.DefaultValue = CType(true,Boolean)
            Me.columnCloudBlockIn.AllowDBNull = false
            Me.columnCloudBlockIn.ReadOnly = true
            Me.columnCloudBlockIn.DefaultValue = CType(false,Boolean)
            Me.columnCloudBlockOut.AllowDBNull = false
            Me.columnCloudBlockOut.ReadOnly = true
            Me.columnCloudBlockOut.DefaultValue = CType(false,Boolean)
            Me.columnLastSyncDir.AllowDBNull = false
            Me.columnLastSyncDir.ReadOnly = true
            Me.columnLastSync.ReadOnly = true
            Me.columnTDKeyMapKey.ReadOnly = true
            Me.columnDocLinks.AllowDBNull = false
            Me.columnDocLinks.ReadOnly = true
            Me.columnRCLinks.AllowDBNull = false
            Me.columnRCLinks.ReadOnly = true
            Me.columnCheckOutUser.ReadOnly = true
            Me.columnCheckOutStatus.ReadOnly = true
            Me.columnCheckedOut.ReadOnly = true
            Me.columnCheckedIn.ReadOnly = true
            Me.columnExpires.ReadOnly = true
            Me.columnCheckoutUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocAttachedFileRow() As DocAttachedFileRow
            Return CType(Me.NewRow,DocAttachedFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocAttachedFileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocAttachedFileRow)
        End Function
        
    End Class
    
End Class
