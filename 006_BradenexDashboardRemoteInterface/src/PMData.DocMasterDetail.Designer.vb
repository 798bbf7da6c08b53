Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocMasterDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocRevKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocRevKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrentSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectSubtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectSubtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsXTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsXTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XTSBlockInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXTSBlockIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XTSBlockOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXTSBlockOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TDKeyMapKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDKeyMapKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EditUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComplianceInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocMasterDetailRow
            Get
                Return CType(Me.Rows(index),DocMasterDetailRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocMasterDetailRowChanging As DocMasterDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocMasterDetailRowChanged As DocMasterDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocMasterDetailRowDeleting As DocMasterDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocMasterDetailRowDeleted As DocMasterDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocMasterDetailRow(ByVal row As DocMasterDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocMasterDetailRow( _
                    ByVal DocMasterKey As System.Guid,  _
                    ByVal DocTypeKey As System.Guid,  _
                    ByVal DocReference As System.Guid,  _
                    ByVal DocDate As Date,  _
                    ByVal DocNo As String,  _
                    ByVal SourceDocNo As String,  _
                    ByVal ExternalDocNo As String,  _
                    ByVal DocBatchNo As String,  _
                    ByVal Title As String,  _
                    ByVal Source As String,  _
                    ByVal Priority As Short,  _
                    ByVal NumToSend As Short,  _
                    ByVal NumToForward As Short,  _
                    ByVal Probability As Short,  _
                    ByVal AutoTitled As Boolean,  _
                    ByVal Confidential As Boolean,  _
                    ByVal DocEdit As Boolean,  _
                    ByVal Final As Boolean,  _
                    ByVal DocFlag As Boolean,  _
                    ByVal Due As Date,  _
                    ByVal Closed As Date,  _
                    ByVal Signoff As Date,  _
                    ByVal SourceDate As Date,  _
                    ByVal LinkedDocKey As System.Guid,  _
                    ByVal UniReferenceKey As System.Guid,  _
                    ByVal ResponsibleParty As System.Guid,  _
                    ByVal SourceContact As System.Guid,  _
                    ByVal OwnerApprover As System.Guid,  _
                    ByVal LastStatusBy As System.Guid,  _
                    ByVal LastRouteKey As System.Guid,  _
                    ByVal Status As String,  _
                    ByVal Subtype As String,  _
                    ByVal ContractType As String,  _
                    ByVal Reason As String,  _
                    ByVal Area As Integer,  _
                    ByVal Duration As Integer,  _
                    ByVal UpdateMask As Integer,  _
                    ByVal RouteFlags As Integer,  _
                    ByVal Location As String,  _
                    ByVal PayItemNumber As String,  _
                    ByVal DivisionID As String,  _
                    ByVal Project As String,  _
                    ByVal ProjEntity As String,  _
                    ByVal Specification As String,  _
                    ByVal BudgetRevFlag As String,  _
                    ByVal SOVItemNumber As String,  _
                    ByVal Section As String,  _
                    ByVal SubContract As String,  _
                    ByVal PayControl As String,  _
                    ByVal UpdateTS() As Byte,  _
                    ByVal FromUser As System.Guid,  _
                    ByVal MaxStage As Short,  _
                    ByVal MaxRevNo As Short,  _
                    ByVal DocRevKey As System.Guid,  _
                    ByVal CurrentSeq As Short,  _
                    ByVal ProjectSubtype As String,  _
                    ByVal IsXTS As Boolean,  _
                    ByVal XTSBlockIn As Boolean,  _
                    ByVal XTSBlockOut As Boolean,  _
                    ByVal TDKeyMapKey As System.Guid,  _
                    ByVal EditUser As System.Guid,  _
                    ByVal ComplianceInfo As String) As DocMasterDetailRow
            Dim rowDocMasterDetailRow As DocMasterDetailRow = CType(Me.NewRow,DocMasterDetailRow)
            Dim columnValuesArray() As Object = New Object() {DocMasterKey, DocTypeKey, DocReference, DocDate, DocNo, SourceDocNo, ExternalDocNo, DocBatchNo, Title, Source, Priority, NumToSend, NumToForward, Probability, AutoTitled, Confidential, DocEdit, Final, DocFlag, Due, Closed, Signoff, SourceDate, LinkedDocKey, UniReferenceKey, ResponsibleParty, SourceContact, OwnerApprover, LastStatusBy, LastRouteKey, Status, Subtype, ContractType, Reason, Area, Duration, UpdateMask, RouteFlags, Location, PayItemNumber, DivisionID, Project, ProjEntity, Specification, BudgetRevFlag, SOVItemNumber, Section, SubContract, PayControl, UpdateTS, FromUser, MaxStage, MaxRevNo, DocRevKey, CurrentSeq, ProjectSubtype, IsXTS, XTSBlockIn, XTSBlockOut, TDKeyMapKey, EditUser, ComplianceInfo}
            rowDocMasterDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocMasterDetailRow)
            Return rowDocMasterDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocMasterKey(ByVal DocMasterKey As System.Guid) As DocMasterDetailRow
            Return CType(Me.Rows.Find(New Object() {DocMasterKey}),DocMasterDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocMasterDetailDataTable = CType(MyBase.Clone,DocMasterDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocMasterDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnDocTypeKey = MyBase.Columns("DocTypeKey")
            Me.columnDocReference = MyBase.Columns("DocReference")
            Me.columnDocDate = MyBase.Columns("DocDate")
            Me.columnDocNo = MyBase.Columns("DocNo")
            Me.columnSourceDocNo = MyBase.Columns("SourceDocNo")
            Me.columnExternalDocNo = MyBase.Columns("ExternalDocNo")
            Me.columnDocBatchNo = MyBase.Columns("DocBatchNo")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnPriority = MyBase.Columns("Priority")
            Me.columnNumToSend = MyBase.Columns("NumToSend")
            Me.columnNumToForward = MyBase.Columns("NumToForward")
            Me.columnProbability = MyBase.Columns("Probability")
            Me.columnAutoTitled = MyBase.Columns("AutoTitled")
            Me.columnConfidential = MyBase.Columns("Confidential")
            Me.columnDocEdit = MyBase.Columns("DocEdit")
            Me.columnFinal = MyBase.Columns("Final")
            Me.columnDocFlag = MyBase.Columns("DocFlag")
            Me.columnDue = MyBase.Columns("Due")
            Me.columnClosed = MyBase.Columns("Closed")
            Me.columnSignoff = MyBase.Columns("Signoff")
            Me.columnSourceDate = MyBase.Columns("SourceDate")
            Me.columnLinkedDocKey = MyBase.Columns("LinkedDocKey")
            Me.columnUniReferenceKey = MyBase.Columns("UniReferenceKey")
            Me.columnResponsibleParty = MyBase.Columns("ResponsibleParty")
            Me.columnSourceContact = MyBase.Columns("SourceContact")
            Me.columnOwnerApprover = MyBase.Columns("OwnerApprover")
            Me.columnLastStatusBy = MyBase.Columns("LastStatusBy")
            Me.columnLastRouteKey = MyBase.Columns("LastRouteKey")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnSubtype = MyBase.Columns("Subtype")
            Me.columnContractType = MyBase.Columns("ContractType")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnUpdateMask = MyBase.Columns("UpdateMask")
            Me.columnRouteFlags = MyBase.Columns("RouteFlags")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnPayItemNumber = MyBase.Columns("PayItemNumber")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnProjEntity = MyBase.Columns("ProjEntity")
            Me.columnSpecification = MyBase.Columns("Specification")
            Me.columnBudgetRevFlag = MyBase.Columns("BudgetRevFlag")
            Me.columnSOVItemNumber = MyBase.Columns("SOVItemNumber")
            Me.columnSection = MyBase.Columns("Section")
            Me.columnSubContract = MyBase.Columns("SubContract")
            Me.columnPayControl = MyBase.Columns("PayControl")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnFromUser = MyBase.Columns("FromUser")
            Me.columnMaxStage = MyBase.Columns("MaxStage")
            Me.columnMaxRevNo = MyBase.Columns("MaxRevNo")
            Me.columnDocRevKey = MyBase.Columns("DocRevKey")
            Me.columnCurrentSeq = MyBase.Columns("CurrentSeq")
            Me.columnProjectSubtype = MyBase.Columns("ProjectSubtype")
            Me.columnIsXTS = MyBase.Columns("IsXTS")
            Me.columnXTSBlockIn = MyBase.Columns("XTSBlockIn")
            Me.columnXTSBlockOut = MyBase.Columns("XTSBlockOut")
            Me.columnTDKeyMapKey = MyBase.Columns("TDKeyMapKey")
            Me.columnEditUser = MyBase.Columns("EditUser")
            Me.columnComplianceInfo = MyBase.Columns("ComplianceInfo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnDocTypeKey = New Global.System.Data.DataColumn("DocTypeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeKey)
            Me.columnDocReference = New Global.System.Data.DataColumn("DocReference", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocReference)
            Me.columnDocDate = New Global.System.Data.DataColumn("DocDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocDate)
            Me.columnDocNo = New Global.System.Data.DataColumn("DocNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNo)
            Me.columnSourceDocNo = New Global.System.Data.DataColumn("SourceDocNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocNo)
            Me.columnExternalDocNo = New Global.System.Data.DataColumn("ExternalDocNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalDocNo)
            Me.columnDocBatchNo = New Global.System.Data.DataColumn("DocBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocBatchNo)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnPriority = New Global.System.Data.DataColumn("Priority", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriority)
            Me.columnNumToSend = New Global.System.Data.DataColumn("NumToSend", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumToSend)
            Me.columnNumToForward = New Global.System.Data.DataColumn("NumToForward", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumToForward)
            Me.columnProbability = New Global.System.Data.DataColumn("Probability", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProbability)
            Me.columnAutoTitled = New Global.System.Data.DataColumn("AutoTitled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoTitled)
            Me.columnConfidential = New Global.System.Data.DataColumn("Confidential", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfidential)
            Me.columnDocEdit = New Global.System.Data.DataColumn("DocEdit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocEdit)
            Me.columnFinal = New Global.System.Data.DataColumn("Final", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinal)
            Me.columnDocFlag = New Global.System.Data.DataColumn("DocFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocFlag)
            Me.columnDue = New Global.System.Data.DataColumn("Due", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue)
            Me.columnClosed = New Global.System.Data.DataColumn("Closed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosed)
            Me.columnSignoff = New Global.System.Data.DataColumn("Signoff", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignoff)
            Me.columnSourceDate = New Global.System.Data.DataColumn("SourceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDate)
            Me.columnLinkedDocKey = New Global.System.Data.DataColumn("LinkedDocKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkedDocKey)
            Me.columnUniReferenceKey = New Global.System.Data.DataColumn("UniReferenceKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniReferenceKey)
            Me.columnResponsibleParty = New Global.System.Data.DataColumn("ResponsibleParty", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsibleParty)
            Me.columnSourceContact = New Global.System.Data.DataColumn("SourceContact", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceContact)
            Me.columnOwnerApprover = New Global.System.Data.DataColumn("OwnerApprover", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerApprover)
            Me.columnLastStatusBy = New Global.System.Data.DataColumn("LastStatusBy", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastStatusBy)
            Me.columnLastRouteKey = New Global.System.Data.DataColumn("LastRouteKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRouteKey)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnSubtype = New Global.System.Data.DataColumn("Subtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtype)
            Me.columnContractType = New Global.System.Data.DataColumn("ContractType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractType)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnUpdateMask = New Global.System.Data.DataColumn("UpdateMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateMask)
            Me.columnRouteFlags = New Global.System.Data.DataColumn("RouteFlags", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteFlags)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnPayItemNumber = New Global.System.Data.DataColumn("PayItemNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayItemNumber)
            Me.columnDivisionID = New Global.System.Data.DataColumn("DivisionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnProjEntity = New Global.System.Data.DataColumn("ProjEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjEntity)
            Me.columnSpecification = New Global.System.Data.DataColumn("Specification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecification)
            Me.columnBudgetRevFlag = New Global.System.Data.DataColumn("BudgetRevFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudgetRevFlag)
            Me.columnSOVItemNumber = New Global.System.Data.DataColumn("SOVItemNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOVItemNumber)
            Me.columnSection = New Global.System.Data.DataColumn("Section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection)
            Me.columnSubContract = New Global.System.Data.DataColumn("SubContract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubContract)
            Me.columnPayControl = New Global.System.Data.DataColumn("PayControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayControl)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnFromUser = New Global.System.Data.DataColumn("FromUser", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromUser)
            Me.columnMaxStage = New Global.System.Data.DataColumn("MaxStage", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxStage)
            Me.columnMaxRevNo = New Global.System.Data.DataColumn("MaxRevNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxRevNo)
            Me.columnDocRevKey = New Global.System.Data.DataColumn("DocRevKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocRevKey)
            Me.columnCurrentSeq = New Global.System.Data.DataColumn("CurrentSeq", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentSeq)
            Me.columnProjectSubtype = New Global.System.Data.DataColumn("ProjectSubtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectSubtype)
            Me.columnIsXTS = New Global.System.Data.DataColumn("IsXTS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsXTS)
            Me.columnXTSBlockIn = New Global.System.Data.DataColumn("XTSBlockIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTSBlockIn)
            Me.columnXTSBlockOut = New Global.System.Data.DataColumn("XTSBlockOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTSBlockOut)
            Me.columnTDKeyMapKey = New Global.System.Data.DataColumn("TDKeyMapKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDKeyMapKey)
            Me.columnEditUser = New Global.System.Data.DataColumn("EditUser", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditUser)
            Me.columnComplianceInfo = New Global.System.Data.DataColumn("ComplianceInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceInfo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey11", New Global.System.Data.DataColumn() {Me.columnDocMasterKey}, true))
            Me.columnDocMasterKey.AllowDBNull = false
            Me.columnDocMasterKey.Unique = true
            Me.columnDocTypeKey.AllowDBNull = false
            Me.columnDocDate.AllowDBNull = false
            Me.columnPriority.AllowDBNull = false
            Me.columnAutoTitled.AllowDBNull = false
            Me.columnConfidential.AllowDBNull = false
            Me.columnDocEdit.AllowDBNull = false
            Me.columnFinal.AllowDBNull = false
            Me.columnDocFlag.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnDuration.AllowDBNull = false
            Me.columnLocation.AllowDBNull = false
            Me.columnProject.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
            Me.columnFromUser.ReadOnly = true
            Me.columnMaxStage.ReadOnly = true
            Me.columnMaxRevNo.AllowDBNull = false
            Me.columnMaxRevNo.ReadOnly = true
            Me.columnDocRevKey.AllowDBNull = false
            Me.columnDocRevKey.ReadOnly = true
            Me.columnCurrentSeq.ReadOnly = true
            Me.columnProjectSubtype.AllowDBNull = false
            Me.columnProjectSubtype.ReadOnly = true
            Me.columnIsXTS.AllowDBNull = false
            Me.columnIsXTS.ReadOnly = true
            Me.columnXTSBlockIn.AllowDBNull = false
            Me.columnXTSBlockIn.ReadOnly = true
            Me.columnXTSBlockOut.AllowDBNull = false
            Me.columnXTSBlockOut.ReadOnly = true
            Me.columnTDKeyMapKey.ReadOnly = true
            Me.columnEditUser.ReadOnly = true
            Me.columnComplianceInfo.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocMasterDetailRow() As DocMasterDetailRow
            Return CType(Me.NewRow,DocMasterDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocMasterDetailRow(builder)
        End Function
        
    End Class
    
End Class
