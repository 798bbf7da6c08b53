Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocRouteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRouteID As Global.System.Data.DataColumn
        
        Private columnDocMasterKey As Global.System.Data.DataColumn
        
        Private columnUserKey As Global.System.Data.DataColumn
        
        Private columnStage As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        Private columnGroupNo As Global.System.Data.DataColumn
        
        Private columnFromUser As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRouteVia As Global.System.Data.DataColumn
        
        Private columnUserDocEdit As Global.System.Data.DataColumn
        
        Private columnSendAlerts As Global.System.Data.DataColumn
        
        Private columnReplyTo As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnRequest As Global.System.Data.DataColumn
        
        Private columnResponse As Global.System.Data.DataColumn
        
        Private columnResponseCode As Global.System.Data.DataColumn
        
        Private columnWorkflowScript As Global.System.Data.DataColumn
        
        Private columnAlerted As Global.System.Data.DataColumn
        
        Private columnViewed As Global.System.Data.DataColumn
        
        Private columnDownloaded As Global.System.Data.DataColumn
        
        Private columnDue As Global.System.Data.DataColumn
        
        Private columnActed As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnRouteeProxy As Global.System.Data.DataColumn
        
        Private columnSuppressNotifyUntil As Global.System.Data.DataColumn
        
        Private columnPriorityOver As Global.System.Data.DataColumn
        
        Private columnExpectProxy As Global.System.Data.DataColumn
        
        Private columnHasContent As Global.System.Data.DataColumn
        
        Private columnIsInternal As Global.System.Data.DataColumn
        
        Private columnUserNotActive As Global.System.Data.DataColumn
        
        Private columnRouteStepKey As Global.System.Data.DataColumn
        
        Private columnReached As Global.System.Data.DataColumn
        
        Private columnByUser As Global.System.Data.DataColumn
        
        Private columnTransNumber As Global.System.Data.DataColumn
        
        Private columnCreated As Global.System.Data.DataColumn
        
        Private columnTransStatus As Global.System.Data.DataColumn
        
        Private columnBinType As Global.System.Data.DataColumn
        
        Private columnHasBinData As Global.System.Data.DataColumn
        
        Private columnTransUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriorityOverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorityOver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpectProxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpectProxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsInternalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsInternal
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
        Public ReadOnly Property RouteStepKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteStepKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReachedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReached
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ByUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnByUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BinTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBinType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasBinDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasBinData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransUpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransUpdateTS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocRouteRow
            Get
                Return CType(Me.Rows(index),DocRouteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocRouteRowChanging As DocRouteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocRouteRowChanged As DocRouteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocRouteRowDeleting As DocRouteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocRouteRowDeleted As DocRouteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocRouteRow(ByVal row As DocRouteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocRouteRow( _
                    ByVal RouteID As System.Guid,  _
                    ByVal parentDocMasterDetailRowByDocMasterRoute As DocMasterDetailRow,  _
                    ByVal UserKey As System.Guid,  _
                    ByVal Stage As Short,  _
                    ByVal Sequence As Short,  _
                    ByVal GroupNo As Short,  _
                    ByVal FromUser As System.Guid,  _
                    ByVal Status As String,  _
                    ByVal RouteVia As String,  _
                    ByVal UserDocEdit As Boolean,  _
                    ByVal SendAlerts As Boolean,  _
                    ByVal ReplyTo As Boolean,  _
                    ByVal Note As String,  _
                    ByVal Request As String,  _
                    ByVal Response As String,  _
                    ByVal ResponseCode As String,  _
                    ByVal WorkflowScript As String,  _
                    ByVal Alerted As Date,  _
                    ByVal Viewed As Date,  _
                    ByVal Downloaded As Date,  _
                    ByVal Due As Date,  _
                    ByVal Acted As Date,  _
                    ByVal UpdateTS() As Byte,  _
                    ByVal UserName As String,  _
                    ByVal RouteeProxy As System.Guid,  _
                    ByVal SuppressNotifyUntil As Date,  _
                    ByVal PriorityOver As Short,  _
                    ByVal ExpectProxy As Boolean,  _
                    ByVal HasContent As Boolean,  _
                    ByVal IsInternal As Boolean,  _
                    ByVal UserNotActive As Boolean,  _
                    ByVal RouteStepKey As System.Guid,  _
                    ByVal Reached As Date,  _
                    ByVal ByUser As System.Guid,  _
                    ByVal TransNumber As Integer,  _
                    ByVal Created As Date,  _
                    ByVal TransStatus As String,  _
                    ByVal BinType As String,  _
                    ByVal HasBinData As Boolean,  _
                    ByVal TransUpdateTS() As Byte) As DocRouteRow
            Dim rowDocRouteRow As DocRouteRow = CType(Me.NewRow,DocRouteRow)
            Dim columnValuesArray() As Object = New Object() {RouteID, Nothing, UserKey, Stage, Sequence, GroupNo, FromUser, Status, RouteVia, UserDocEdit, SendAlerts, ReplyTo, Note, Request, Response, ResponseCode, WorkflowScript, Alerted, Viewed, Downloaded, Due, Acted, UpdateTS, UserName, RouteeProxy, SuppressNotifyUntil, PriorityOver, ExpectProxy, HasContent, IsInternal, UserNotActive, RouteStepKey, Reached, ByUser, TransNumber, Created, TransStatus, BinType, HasBinData, TransUpdateTS}
            If (Not (parentDocMasterDetailRowByDocMasterRoute) Is Nothing) Then
                columnValuesArray(1) = parentDocMasterDetailRowByDocMasterRoute(0)
            End If
            rowDocRouteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocRouteRow)
            Return rowDocRouteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRouteID(ByVal RouteID As System.Guid) As DocRouteRow
            Return CType(Me.Rows.Find(New Object() {RouteID}),DocRouteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocRouteDataTable = CType(MyBase.Clone,DocRouteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocRouteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRouteID = MyBase.Columns("RouteID")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnStage = MyBase.Columns("Stage")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnGroupNo = MyBase.Columns("GroupNo")
            Me.columnFromUser = MyBase.Columns("FromUser")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRouteVia = MyBase.Columns("RouteVia")
            Me.columnUserDocEdit = MyBase.Columns("UserDocEdit")
            Me.columnSendAlerts = MyBase.Columns("SendAlerts")
            Me.columnReplyTo = MyBase.Columns("ReplyTo")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnRequest = MyBase.Columns("Request")
            Me.columnResponse = MyBase.Columns("Response")
            Me.columnResponseCode = MyBase.Columns("ResponseCode")
            Me.columnWorkflowScript = MyBase.Columns("WorkflowScript")
            Me.columnAlerted = MyBase.Columns("Alerted")
            Me.columnViewed = MyBase.Columns("Viewed")
            Me.columnDownloaded = MyBase.Columns("Downloaded")
            Me.columnDue = MyBase.Columns("Due")
            Me.columnActed = MyBase.Columns("Acted")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnRouteeProxy = MyBase.Columns("RouteeProxy")
            Me.columnSuppressNotifyUntil = MyBase.Columns("SuppressNotifyUntil")
            Me.columnPriorityOver = MyBase.Columns("PriorityOver")
            Me.columnExpectProxy = MyBase.Columns("ExpectProxy")
            Me.columnHasContent = MyBase.Columns("HasContent")
            Me.columnIsInternal = MyBase.Columns("IsInternal")
            Me.columnUserNotActive = MyBase.Columns("UserNotActive")
            Me.columnRouteStepKey = MyBase.Columns("RouteStepKey")
            Me.columnReached = MyBase.Columns("Reached")
            Me.columnByUser = MyBase.Columns("ByUser")
            Me.columnTransNumber = MyBase.Columns("TransNumber")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnTransStatus = MyBase.Columns("TransStatus")
            Me.columnBinType = MyBase.Columns("BinType")
            Me.columnHasBinData = MyBase.Columns("HasBinData")
            Me.columnTransUpdateTS = MyBase.Columns("TransUpdateTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRouteID = New Global.System.Data.DataColumn("RouteID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteID)
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnUserKey = New Global.System.Data.DataColumn("UserKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnStage = New Global.System.Data.DataColumn("Stage", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStage)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnGroupNo = New Global.System.Data.DataColumn("GroupNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupNo)
            Me.columnFromUser = New Global.System.Data.DataColumn("FromUser", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromUser)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRouteVia = New Global.System.Data.DataColumn("RouteVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteVia)
            Me.columnUserDocEdit = New Global.System.Data.DataColumn("UserDocEdit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDocEdit)
            Me.columnSendAlerts = New Global.System.Data.DataColumn("SendAlerts", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendAlerts)
            Me.columnReplyTo = New Global.System.Data.DataColumn("ReplyTo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplyTo)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnRequest = New Global.System.Data.DataColumn("Request", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequest)
            Me.columnResponse = New Global.System.Data.DataColumn("Response", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponse)
            Me.columnResponseCode = New Global.System.Data.DataColumn("ResponseCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponseCode)
            Me.columnWorkflowScript = New Global.System.Data.DataColumn("WorkflowScript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkflowScript)
            Me.columnAlerted = New Global.System.Data.DataColumn("Alerted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlerted)
            Me.columnViewed = New Global.System.Data.DataColumn("Viewed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViewed)
            Me.columnDownloaded = New Global.System.Data.DataColumn("Downloaded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloaded)
            Me.columnDue = New Global.System.Data.DataColumn("Due", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue)
            Me.columnActed = New Global.System.Data.DataColumn("Acted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActed)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnRouteeProxy = New Global.System.Data.DataColumn("RouteeProxy", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteeProxy)
            Me.columnSuppressNotifyUntil = New Global.System.Data.DataColumn("SuppressNotifyUntil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppressNotifyUntil)
            Me.columnPriorityOver = New Global.System.Data.DataColumn("PriorityOver", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorityOver)
            Me.columnExpectProxy = New Global.System.Data.DataColumn("ExpectProxy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpectProxy)
            Me.columnHasContent = New Global.System.Data.DataColumn("HasContent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasContent)
            Me.columnIsInternal = New Global.System.Data.DataColumn("IsInternal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInternal)
            Me.columnUserNotActive = New Global.System.Data.DataColumn("UserNotActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserNotActive)
            Me.columnRouteStepKey = New Global.System.Data.DataColumn("RouteStepKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteStepKey)
            Me.columnReached = New Global.System.Data.DataColumn("Reached", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReached)
            Me.columnByUser = New Global.System.Data.DataColumn("ByUser", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByUser)
            Me.columnTransNumber = New Global.System.Data.DataColumn("TransNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransNumber)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnTransStatus = New Global.System.Data.DataColumn("TransStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransStatus)
            Me.columnBinType = New Global.System.Data.DataColumn("BinType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBinType)
            Me.columnHasBinData = New Global.System.Data.DataColumn("HasBinData", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasBinData)
            Me.columnTransUpdateTS = New Global.System.Data.DataColumn("TransUpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey17", New Global.System.Data.DataColumn() {Me.columnRouteID}, true))
            Me.columnRouteID.AllowDBNull = false
            Me.columnRouteID.Unique = true
            Me.columnDocMasterKey.AllowDBNull = false
            Me.columnUserKey.AllowDBNull = false
            Me.columnStage.AllowDBNull = false
            Me.columnSequence.AllowDBNull = false
            Me.columnGroupNo.AllowDBNull = false
            Me.columnGroupNo.Caption = "SeqNo"
            Me.columnStatus.AllowDBNull = false
            Me.columnUserDocEdit.AllowDBNull = false
            Me.columnSendAlerts.AllowDBNull = false
            Me.columnReplyTo.AllowDBNull = false
            Me.columnWorkflowScript.Caption = "Workflow Script"
            Me.columnUpdateTS.ReadOnly = true
            Me.columnUserName.AllowDBNull = false
            Me.columnUserName.ReadOnly = true
            Me.columnUserName.DefaultValue = CType("",String)
            Me.columnRouteeProxy.ReadOnly = true
            Me.columnSuppressNotifyUntil.ReadOnly = true
            Me.columnPriorityOver.ReadOnly = true
            Me.columnExpectProxy.AllowDBNull = false
            Me.columnExpectProxy.ReadOnly = true
            Me.columnHasContent.AllowDBNull = false
            Me.columnHasContent.ReadOnly = true
            Me.columnIsInternal.AllowDBNull = false
            Me.columnIsInternal.ReadOnly = true
            Me.columnIsInternal.Caption = "ExpectProxy"
            Me.columnUserNotActive.AllowDBNull = false
            Me.columnUserNotActive.ReadOnly = true
            Me.columnRouteStepKey.ReadOnly = true
            Me.columnReached.ReadOnly = true
            Me.columnByUser.ReadOnly = true
            Me.columnTransNumber.ReadOnly = true
            Me.columnCreated.ReadOnly = true
            Me.columnTransStatus.ReadOnly = true
            Me.columnBinType.ReadOnly = true
            Me.columnHasBinData.AllowDBNull = false
            Me.columnHasBinData.ReadOnly = true
            Me.columnHasBinData.DefaultValue = CType(false,Boolean)
            Me.columnTransUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocRouteRow() As DocRouteRow
            Return CType(Me.NewRow,DocRouteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocRouteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocRouteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocRouteRowChangedEvent) Is Nothing) Then
                RaiseEvent DocRouteRowChanged(Me, New DocRouteRowChangeEvent(CType(e.Row,DocRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocRouteRowChangingEvent) Is Nothing) Then
                RaiseEvent DocRouteRowChanging(Me, New DocRouteRowChangeEvent(CType(e.Row,DocRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocRouteRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocRouteRowDeleted(Me, New DocRouteRowChangeEvent(CType(e.Row,DocRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocRouteRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocRouteRowDeleting(Me, New DocRouteRowChangeEvent(CType(e.Row,DocRouteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocRouteRow(ByVal row As DocRouteRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
