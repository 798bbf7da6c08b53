' The typed tables, rows and members of ConfigControl that InitClass and InitVars (ConfigControl.Designer.vb) build on.
Partial Public Class ConfigControl

    Private tablextsConfig As xtsConfigDataTable
    Private tablextsAction As xtsActionDataTable
    Private tablextsKeyMap As xtsKeyMapDataTable
    Private tablexsfCloudStore As xsfCloudStoreDataTable
    Private tableRSFolder As RSFolderDataTable
    Private tableFileCleanup As FileCleanupDataTable
    Private tableFileCleanupGroup As FileCleanupGroupDataTable
    Private tableIISMapping As IISMappingDataTable
    Private tableSQLJob As SQLJobDataTable
    Private tableUCRole As UCRoleDataTable
    Private tableRSFolderPermit As RSFolderPermitDataTable
    Private tableSQLFullTextIndex As SQLFullTextIndexDataTable
    Private tableCSTList As CSTListDataTable
    Private tableBFACFGItem As BFACFGItemDataTable
    Private tableUserValues As UserValuesDataTable
    Private tableBFACFGVersion As BFACFGVersionDataTable
    Private tableTemplateList As TemplateListDataTable
    Private tablexsfDocTemplate As xsfDocTemplateDataTable
    Private tableBrowserAgentTag As BrowserAgentTagDataTable
    Private tableFarmPoint As FarmPointDataTable
    Private tableFarmPointNodeStates As FarmPointNodeStatesDataTable
    Private tableFarmPointNodeTypes As FarmPointNodeTypesDataTable
    Private tableFarmPointCacheSec As FarmPointCacheSecDataTable
    Private tablexsfArchiveDB As xsfArchiveDBDataTable
    Private tableAgentInfo As AgentInfoDataTable
    Private tablePOPSSLModes As POPSSLModesDataTable
    Private tableManifestIDList As ManifestIDListDataTable
    Private tablextsDefaults As xtsDefaultsDataTable
    Private tableIconSizeChoices As IconSizeChoicesDataTable
    Private tablextsActionDefaults As xtsActionDefaultsDataTable
    Private tablextsPartners As xtsPartnersDataTable
    Private tablextsActionSummary As xtsActionSummaryDataTable
    Private relationFileCleanupList As Global.System.Data.DataRelation
    Private relationRSFolderPermitList As Global.System.Data.DataRelation
    Private relationFK_BFACFGVersion_BFACFGItem As Global.System.Data.DataRelation
    Private relationFK_BFACFGItem_UserValues As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ConfigControl = CType(MyBase.Clone, ConfigControl)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xtsConfig() As xtsConfigDataTable
        Get
            Return Me.tablextsConfig
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xtsAction() As xtsActionDataTable
        Get
            Return Me.tablextsAction
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xtsKeyMap() As xtsKeyMapDataTable
        Get
            Return Me.tablextsKeyMap
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xsfCloudStore() As xsfCloudStoreDataTable
        Get
            Return Me.tablexsfCloudStore
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property RSFolder() As RSFolderDataTable
        Get
            Return Me.tableRSFolder
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FileCleanup() As FileCleanupDataTable
        Get
            Return Me.tableFileCleanup
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FileCleanupGroup() As FileCleanupGroupDataTable
        Get
            Return Me.tableFileCleanupGroup
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property IISMapping() As IISMappingDataTable
        Get
            Return Me.tableIISMapping
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property SQLJob() As SQLJobDataTable
        Get
            Return Me.tableSQLJob
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property UCRole() As UCRoleDataTable
        Get
            Return Me.tableUCRole
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property RSFolderPermit() As RSFolderPermitDataTable
        Get
            Return Me.tableRSFolderPermit
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property SQLFullTextIndex() As SQLFullTextIndexDataTable
        Get
            Return Me.tableSQLFullTextIndex
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property CSTList() As CSTListDataTable
        Get
            Return Me.tableCSTList
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property BFACFGItem() As BFACFGItemDataTable
        Get
            Return Me.tableBFACFGItem
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property UserValues() As UserValuesDataTable
        Get
            Return Me.tableUserValues
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property BFACFGVersion() As BFACFGVersionDataTable
        Get
            Return Me.tableBFACFGVersion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property TemplateList() As TemplateListDataTable
        Get
            Return Me.tableTemplateList
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xsfDocTemplate() As xsfDocTemplateDataTable
        Get
            Return Me.tablexsfDocTemplate
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property BrowserAgentTag() As BrowserAgentTagDataTable
        Get
            Return Me.tableBrowserAgentTag
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FarmPoint() As FarmPointDataTable
        Get
            Return Me.tableFarmPoint
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FarmPointNodeStates() As FarmPointNodeStatesDataTable
        Get
            Return Me.tableFarmPointNodeStates
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FarmPointNodeTypes() As FarmPointNodeTypesDataTable
        Get
            Return Me.tableFarmPointNodeTypes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FarmPointCacheSec() As FarmPointCacheSecDataTable
        Get
            Return Me.tableFarmPointCacheSec
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xsfArchiveDB() As xsfArchiveDBDataTable
        Get
            Return Me.tablexsfArchiveDB
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AgentInfo() As AgentInfoDataTable
        Get
            Return Me.tableAgentInfo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property POPSSLModes() As POPSSLModesDataTable
        Get
            Return Me.tablePOPSSLModes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property ManifestIDList() As ManifestIDListDataTable
        Get
            Return Me.tableManifestIDList
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xtsDefaults() As xtsDefaultsDataTable
        Get
            Return Me.tablextsDefaults
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property IconSizeChoices() As IconSizeChoicesDataTable
        Get
            Return Me.tableIconSizeChoices
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xtsActionDefaults() As xtsActionDefaultsDataTable
        Get
            Return Me.tablextsActionDefaults
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xtsPartners() As xtsPartnersDataTable
        Get
            Return Me.tablextsPartners
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property xtsActionSummary() As xtsActionSummaryDataTable
        Get
            Return Me.tablextsActionSummary
        End Get
    End Property

    Partial Public Class xtsConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtsConfigRow)

        Private columnXTSValueKey As Global.System.Data.DataColumn
        Private columnPartnerType As Global.System.Data.DataColumn
        Private columnValueName As Global.System.Data.DataColumn
        Private columnValueType As Global.System.Data.DataColumn
        Private columnValueLength As Global.System.Data.DataColumn
        Private columnValue As Global.System.Data.DataColumn
        Private columnUpdateTS As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xtsConfig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property XTSValueKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXTSValueKey
            End Get
        End Property

        Public ReadOnly Property PartnerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerType
            End Get
        End Property

        Public ReadOnly Property ValueNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueName
            End Get
        End Property

        Public ReadOnly Property ValueTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueType
            End Get
        End Property

        Public ReadOnly Property ValueLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueLength
            End Get
        End Property

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xtsConfigRow
            Get
                Return CType(Me.Rows(index), xtsConfigRow)
            End Get
        End Property

        Public Function FindByPartnerTypeValueName(ByVal PartnerType As String, ByVal ValueName As String) As xtsConfigRow
            Return CType(Me.Rows.Find(New Object() {PartnerType, ValueName}), xtsConfigRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsConfigDataTable = CType(MyBase.Clone, xtsConfigDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsConfigDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnXTSValueKey = MyBase.Columns("XTSValueKey")
            Me.columnPartnerType = MyBase.Columns("PartnerType")
            Me.columnValueName = MyBase.Columns("ValueName")
            Me.columnValueType = MyBase.Columns("ValueType")
            Me.columnValueLength = MyBase.Columns("ValueLength")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub

        Private Sub InitClass()
            Me.columnXTSValueKey = New Global.System.Data.DataColumn("XTSValueKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTSValueKey)
            Me.columnPartnerType = New Global.System.Data.DataColumn("PartnerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerType)
            Me.columnValueName = New Global.System.Data.DataColumn("ValueName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueName)
            Me.columnValueType = New Global.System.Data.DataColumn("ValueType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueType)
            Me.columnValueLength = New Global.System.Data.DataColumn("ValueLength", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueLength)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xtsConfigKey1", New Global.System.Data.DataColumn() {Me.columnPartnerType, Me.columnValueName}, true))
            Me.columnPartnerType.AllowDBNull = false
            Me.columnValueName.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsConfigRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsConfigRow)
        End Function
    End Class

    Partial Public Class xtsConfigRow
        Inherits Global.System.Data.DataRow

        Private tablextsConfig As xtsConfigDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsConfig = CType(Me.Table, xtsConfigDataTable)
        End Sub

        Public Property XTSValueKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tablextsConfig.XTSValueKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XTSValueKey' in table 'xtsConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsConfig.XTSValueKeyColumn) = value
            End Set
        End Property

        Public Property PartnerType() As String
            Get
                Return CType(Me(Me.tablextsConfig.PartnerTypeColumn), String)
            End Get
            Set
                Me(Me.tablextsConfig.PartnerTypeColumn) = value
            End Set
        End Property

        Public Property ValueName() As String
            Get
                Return CType(Me(Me.tablextsConfig.ValueNameColumn), String)
            End Get
            Set
                Me(Me.tablextsConfig.ValueNameColumn) = value
            End Set
        End Property

        Public Property ValueType() As String
            Get
                Try
                    Return CType(Me(Me.tablextsConfig.ValueTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueType' in table 'xtsConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsConfig.ValueTypeColumn) = value
            End Set
        End Property

        Public Property ValueLength() As Integer
            Get
                Try
                    Return CType(Me(Me.tablextsConfig.ValueLengthColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueLength' in table 'xtsConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsConfig.ValueLengthColumn) = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Try
                    Return CType(Me(Me.tablextsConfig.ValueColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'xtsConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsConfig.ValueColumn) = value
            End Set
        End Property

        Public Property UpdateTS() As Byte()
            Get
                Try
                    Return CType(Me(Me.tablextsConfig.UpdateTSColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'xtsConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsConfig.UpdateTSColumn) = value
            End Set
        End Property

        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tablextsConfig.ValueColumn)
        End Function

        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tablextsConfig.UpdateTSColumn)
        End Function

        Public Sub SetUpdateTSNull()
            Me(Me.tablextsConfig.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class xtsActionDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtsActionRow)

        Private columnTDActionKey As Global.System.Data.DataColumn
        Private columnTDKeyMapKey As Global.System.Data.DataColumn
        Private columnTDGroup As Global.System.Data.DataColumn
        Private columnTDActionType As Global.System.Data.DataColumn
        Private columnTDStatus As Global.System.Data.DataColumn
        Private columnRecurs As Global.System.Data.DataColumn
        Private columnTDGet As Global.System.Data.DataColumn
        Private columnTDSend As Global.System.Data.DataColumn
        Private columnDeltaSince As Global.System.Data.DataColumn
        Private columnFailCount As Global.System.Data.DataColumn
        Private columnScheduled As Global.System.Data.DataColumn
        Private columnLastStarted As Global.System.Data.DataColumn
        Private columnCompleted As Global.System.Data.DataColumn
        Private columnUpdateTS As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xtsAction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TDActionKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDActionKey
            End Get
        End Property

        Public ReadOnly Property TDKeyMapKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDKeyMapKey
            End Get
        End Property

        Public ReadOnly Property TDGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDGroup
            End Get
        End Property

        Public ReadOnly Property TDActionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDActionType
            End Get
        End Property

        Public ReadOnly Property TDStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDStatus
            End Get
        End Property

        Public ReadOnly Property RecursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurs
            End Get
        End Property

        Public ReadOnly Property TDGetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDGet
            End Get
        End Property

        Public ReadOnly Property TDSendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDSend
            End Get
        End Property

        Public ReadOnly Property DeltaSinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeltaSince
            End Get
        End Property

        Public ReadOnly Property FailCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFailCount
            End Get
        End Property

        Public ReadOnly Property ScheduledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduled
            End Get
        End Property

        Public ReadOnly Property LastStartedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastStarted
            End Get
        End Property

        Public ReadOnly Property CompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleted
            End Get
        End Property

        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xtsActionRow
            Get
                Return CType(Me.Rows(index), xtsActionRow)
            End Get
        End Property

        Public Overloads Sub AddxtsActionRow(ByVal row As xtsActionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddxtsActionRow(ByVal TDActionKey As Global.System.Guid, ByVal TDKeyMapKey As Global.System.Guid, ByVal TDGroup As String, ByVal TDActionType As String, ByVal TDStatus As String, ByVal Recurs As String, ByVal TDGet As Boolean, ByVal TDSend As Boolean, ByVal DeltaSince As Boolean, ByVal FailCount As Short, ByVal Scheduled As Date, ByVal LastStarted As Date, ByVal Completed As Date, ByVal UpdateTS As Byte()) As xtsActionRow
            Dim rowxtsActionRow As xtsActionRow = CType(Me.NewRow, xtsActionRow)
            Dim columnValuesArray() As Object = New Object() {TDActionKey, TDKeyMapKey, TDGroup, TDActionType, TDStatus, Recurs, TDGet, TDSend, DeltaSince, FailCount, Scheduled, LastStarted, Completed, UpdateTS}
            rowxtsActionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowxtsActionRow)
            Return rowxtsActionRow
        End Function

        Public Function FindByTDActionKey(ByVal TDActionKey As Global.System.Guid) As xtsActionRow
            Return CType(Me.Rows.Find(New Object() {TDActionKey}), xtsActionRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsActionDataTable = CType(MyBase.Clone, xtsActionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsActionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTDActionKey = MyBase.Columns("TDActionKey")
            Me.columnTDKeyMapKey = MyBase.Columns("TDKeyMapKey")
            Me.columnTDGroup = MyBase.Columns("TDGroup")
            Me.columnTDActionType = MyBase.Columns("TDActionType")
            Me.columnTDStatus = MyBase.Columns("TDStatus")
            Me.columnRecurs = MyBase.Columns("Recurs")
            Me.columnTDGet = MyBase.Columns("TDGet")
            Me.columnTDSend = MyBase.Columns("TDSend")
            Me.columnDeltaSince = MyBase.Columns("DeltaSince")
            Me.columnFailCount = MyBase.Columns("FailCount")
            Me.columnScheduled = MyBase.Columns("Scheduled")
            Me.columnLastStarted = MyBase.Columns("LastStarted")
            Me.columnCompleted = MyBase.Columns("Completed")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub

        Private Sub InitClass()
            Me.columnTDActionKey = New Global.System.Data.DataColumn("TDActionKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDActionKey)
            Me.columnTDKeyMapKey = New Global.System.Data.DataColumn("TDKeyMapKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDKeyMapKey)
            Me.columnTDGroup = New Global.System.Data.DataColumn("TDGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDGroup)
            Me.columnTDActionType = New Global.System.Data.DataColumn("TDActionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDActionType)
            Me.columnTDStatus = New Global.System.Data.DataColumn("TDStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDStatus)
            Me.columnRecurs = New Global.System.Data.DataColumn("Recurs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurs)
            Me.columnTDGet = New Global.System.Data.DataColumn("TDGet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDGet)
            Me.columnTDSend = New Global.System.Data.DataColumn("TDSend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDSend)
            Me.columnDeltaSince = New Global.System.Data.DataColumn("DeltaSince", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaSince)
            Me.columnFailCount = New Global.System.Data.DataColumn("FailCount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailCount)
            Me.columnScheduled = New Global.System.Data.DataColumn("Scheduled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduled)
            Me.columnLastStarted = New Global.System.Data.DataColumn("LastStarted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastStarted)
            Me.columnCompleted = New Global.System.Data.DataColumn("Completed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleted)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xtsActionKey1", New Global.System.Data.DataColumn() {Me.columnTDActionKey}, true))
            Me.columnTDActionKey.AllowDBNull = false
            Me.columnTDActionKey.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsActionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsActionRow)
        End Function
    End Class

    Partial Public Class xtsActionRow
        Inherits Global.System.Data.DataRow

        Private tablextsAction As xtsActionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsAction = CType(Me.Table, xtsActionDataTable)
        End Sub

        Public Property TDActionKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tablextsAction.TDActionKeyColumn), Global.System.Guid)
            End Get
            Set
                Me(Me.tablextsAction.TDActionKeyColumn) = value
            End Set
        End Property

        Public Property TDKeyMapKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tablextsAction.TDKeyMapKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDKeyMapKey' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.TDKeyMapKeyColumn) = value
            End Set
        End Property

        Public Property TDGroup() As String
            Get
                Try
                    Return CType(Me(Me.tablextsAction.TDGroupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDGroup' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.TDGroupColumn) = value
            End Set
        End Property

        Public Property TDActionType() As String
            Get
                Try
                    Return CType(Me(Me.tablextsAction.TDActionTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDActionType' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.TDActionTypeColumn) = value
            End Set
        End Property

        Public Property TDStatus() As String
            Get
                Try
                    Return CType(Me(Me.tablextsAction.TDStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDStatus' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.TDStatusColumn) = value
            End Set
        End Property

        Public Property Recurs() As String
            Get
                Try
                    Return CType(Me(Me.tablextsAction.RecursColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recurs' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.RecursColumn) = value
            End Set
        End Property

        Public Property TDGet() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsAction.TDGetColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDGet' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.TDGetColumn) = value
            End Set
        End Property

        Public Property TDSend() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsAction.TDSendColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDSend' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.TDSendColumn) = value
            End Set
        End Property

        Public Property DeltaSince() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsAction.DeltaSinceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeltaSince' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.DeltaSinceColumn) = value
            End Set
        End Property

        Public Property FailCount() As Short
            Get
                Try
                    Return CType(Me(Me.tablextsAction.FailCountColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailCount' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.FailCountColumn) = value
            End Set
        End Property

        Public Property Scheduled() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsAction.ScheduledColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scheduled' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.ScheduledColumn) = value
            End Set
        End Property

        Public Property LastStarted() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsAction.LastStartedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastStarted' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.LastStartedColumn) = value
            End Set
        End Property

        Public Property Completed() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsAction.CompletedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Completed' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.CompletedColumn) = value
            End Set
        End Property

        Public Property UpdateTS() As Byte()
            Get
                Try
                    Return CType(Me(Me.tablextsAction.UpdateTSColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'xtsAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsAction.UpdateTSColumn) = value
            End Set
        End Property

        Public Function IsTDKeyMapKeyNull() As Boolean
            Return Me.IsNull(Me.tablextsAction.TDKeyMapKeyColumn)
        End Function

        Public Sub SetTDKeyMapKeyNull()
            Me(Me.tablextsAction.TDKeyMapKeyColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tablextsAction.UpdateTSColumn)
        End Function

        Public Sub SetUpdateTSNull()
            Me(Me.tablextsAction.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class xtsKeyMapDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtsKeyMapRow)

        Private columnTDKeyMapKey As Global.System.Data.DataColumn
        Private columnsfRecordKey As Global.System.Data.DataColumn
        Private columnsfRecordCode As Global.System.Data.DataColumn
        Private columnAlienSet As Global.System.Data.DataColumn
        Private columnAlienPKey As Global.System.Data.DataColumn
        Private columnAlienKey As Global.System.Data.DataColumn
        Private columnAlienCompoundParts As Global.System.Data.DataColumn
        Private columnAlienLink As Global.System.Data.DataColumn
        Private columnBlockIn As Global.System.Data.DataColumn
        Private columnBlockOut As Global.System.Data.DataColumn
        Private columnRevisionsIn As Global.System.Data.DataColumn
        Private columnRevisionsOut As Global.System.Data.DataColumn
        Private columnCreated As Global.System.Data.DataColumn
        Private columnLastUpdated As Global.System.Data.DataColumn
        Private columnLastInboundAsOf As Global.System.Data.DataColumn
        Private columnLastOutboundAsOf As Global.System.Data.DataColumn
        Private columnLastLocalTS As Global.System.Data.DataColumn
        Private columnLastAlienTS As Global.System.Data.DataColumn
        Private columnUpdateTS As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xtsKeyMap"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TDKeyMapKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDKeyMapKey
            End Get
        End Property

        Public ReadOnly Property sfRecordKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsfRecordKey
            End Get
        End Property

        Public ReadOnly Property sfRecordCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsfRecordCode
            End Get
        End Property

        Public ReadOnly Property AlienSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienSet
            End Get
        End Property

        Public ReadOnly Property AlienPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienPKey
            End Get
        End Property

        Public ReadOnly Property AlienKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienKey
            End Get
        End Property

        Public ReadOnly Property AlienCompoundPartsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienCompoundParts
            End Get
        End Property

        Public ReadOnly Property AlienLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienLink
            End Get
        End Property

        Public ReadOnly Property BlockInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlockIn
            End Get
        End Property

        Public ReadOnly Property BlockOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlockOut
            End Get
        End Property

        Public ReadOnly Property RevisionsInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisionsIn
            End Get
        End Property

        Public ReadOnly Property RevisionsOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisionsOut
            End Get
        End Property

        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
            End Get
        End Property

        Public ReadOnly Property LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property

        Public ReadOnly Property LastInboundAsOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastInboundAsOf
            End Get
        End Property

        Public ReadOnly Property LastOutboundAsOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastOutboundAsOf
            End Get
        End Property

        Public ReadOnly Property LastLocalTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastLocalTS
            End Get
        End Property

        Public ReadOnly Property LastAlienTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastAlienTS
            End Get
        End Property

        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xtsKeyMapRow
            Get
                Return CType(Me.Rows(index), xtsKeyMapRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsKeyMapDataTable = CType(MyBase.Clone, xtsKeyMapDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsKeyMapDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTDKeyMapKey = MyBase.Columns("TDKeyMapKey")
            Me.columnsfRecordKey = MyBase.Columns("sfRecordKey")
            Me.columnsfRecordCode = MyBase.Columns("sfRecordCode")
            Me.columnAlienSet = MyBase.Columns("AlienSet")
            Me.columnAlienPKey = MyBase.Columns("AlienPKey")
            Me.columnAlienKey = MyBase.Columns("AlienKey")
            Me.columnAlienCompoundParts = MyBase.Columns("AlienCompoundParts")
            Me.columnAlienLink = MyBase.Columns("AlienLink")
            Me.columnBlockIn = MyBase.Columns("BlockIn")
            Me.columnBlockOut = MyBase.Columns("BlockOut")
            Me.columnRevisionsIn = MyBase.Columns("RevisionsIn")
            Me.columnRevisionsOut = MyBase.Columns("RevisionsOut")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnLastInboundAsOf = MyBase.Columns("LastInboundAsOf")
            Me.columnLastOutboundAsOf = MyBase.Columns("LastOutboundAsOf")
            Me.columnLastLocalTS = MyBase.Columns("LastLocalTS")
            Me.columnLastAlienTS = MyBase.Columns("LastAlienTS")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub

        Private Sub InitClass()
            Me.columnTDKeyMapKey = New Global.System.Data.DataColumn("TDKeyMapKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDKeyMapKey)
            Me.columnsfRecordKey = New Global.System.Data.DataColumn("sfRecordKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsfRecordKey)
            Me.columnsfRecordCode = New Global.System.Data.DataColumn("sfRecordCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsfRecordCode)
            Me.columnAlienSet = New Global.System.Data.DataColumn("AlienSet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienSet)
            Me.columnAlienPKey = New Global.System.Data.DataColumn("AlienPKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienPKey)
            Me.columnAlienKey = New Global.System.Data.DataColumn("AlienKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienKey)
            Me.columnAlienCompoundParts = New Global.System.Data.DataColumn("AlienCompoundParts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienCompoundParts)
            Me.columnAlienLink = New Global.System.Data.DataColumn("AlienLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienLink)
            Me.columnBlockIn = New Global.System.Data.DataColumn("BlockIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlockIn)
            Me.columnBlockOut = New Global.System.Data.DataColumn("BlockOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlockOut)
            Me.columnRevisionsIn = New Global.System.Data.DataColumn("RevisionsIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionsIn)
            Me.columnRevisionsOut = New Global.System.Data.DataColumn("RevisionsOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionsOut)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnLastInboundAsOf = New Global.System.Data.DataColumn("LastInboundAsOf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInboundAsOf)
            Me.columnLastOutboundAsOf = New Global.System.Data.DataColumn("LastOutboundAsOf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastOutboundAsOf)
            Me.columnLastLocalTS = New Global.System.Data.DataColumn("LastLocalTS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLocalTS)
            Me.columnLastAlienTS = New Global.System.Data.DataColumn("LastAlienTS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlienTS)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xtsKeyMapKey1", New Global.System.Data.DataColumn() {Me.columnTDKeyMapKey}, true))
            Me.columnTDKeyMapKey.AllowDBNull = false
            Me.columnTDKeyMapKey.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsKeyMapRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsKeyMapRow)
        End Function
    End Class

    Partial Public Class xtsKeyMapRow
        Inherits Global.System.Data.DataRow

        Private tablextsKeyMap As xtsKeyMapDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsKeyMap = CType(Me.Table, xtsKeyMapDataTable)
        End Sub

        Public Property TDKeyMapKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tablextsKeyMap.TDKeyMapKeyColumn), Global.System.Guid)
            End Get
            Set
                Me(Me.tablextsKeyMap.TDKeyMapKeyColumn) = value
            End Set
        End Property

        Public Property sfRecordKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.sfRecordKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sfRecordKey' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.sfRecordKeyColumn) = value
            End Set
        End Property

        Public Property sfRecordCode() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.sfRecordCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sfRecordCode' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.sfRecordCodeColumn) = value
            End Set
        End Property

        Public Property AlienSet() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienSetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlienSet' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.AlienSetColumn) = value
            End Set
        End Property

        Public Property AlienPKey() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienPKeyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlienPKey' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.AlienPKeyColumn) = value
            End Set
        End Property

        Public Property AlienKey() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienKeyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlienKey' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.AlienKeyColumn) = value
            End Set
        End Property

        Public Property AlienCompoundParts() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienCompoundPartsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlienCompoundParts' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.AlienCompoundPartsColumn) = value
            End Set
        End Property

        Public Property AlienLink() As String
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.AlienLinkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlienLink' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.AlienLinkColumn) = value
            End Set
        End Property

        Public Property BlockIn() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.BlockInColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlockIn' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.BlockInColumn) = value
            End Set
        End Property

        Public Property BlockOut() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.BlockOutColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlockOut' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.BlockOutColumn) = value
            End Set
        End Property

        Public Property RevisionsIn() As Integer
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.RevisionsInColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevisionsIn' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.RevisionsInColumn) = value
            End Set
        End Property

        Public Property RevisionsOut() As Integer
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.RevisionsOutColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevisionsOut' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.RevisionsOutColumn) = value
            End Set
        End Property

        Public Property Created() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.CreatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.CreatedColumn) = value
            End Set
        End Property

        Public Property LastUpdated() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastUpdatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdated' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.LastUpdatedColumn) = value
            End Set
        End Property

        Public Property LastInboundAsOf() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastInboundAsOfColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastInboundAsOf' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.LastInboundAsOfColumn) = value
            End Set
        End Property

        Public Property LastOutboundAsOf() As Date
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastOutboundAsOfColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastOutboundAsOf' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.LastOutboundAsOfColumn) = value
            End Set
        End Property

        Public Property LastLocalTS() As Long
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastLocalTSColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastLocalTS' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.LastLocalTSColumn) = value
            End Set
        End Property

        Public Property LastAlienTS() As Long
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.LastAlienTSColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastAlienTS' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.LastAlienTSColumn) = value
            End Set
        End Property

        Public Property UpdateTS() As Byte()
            Get
                Try
                    Return CType(Me(Me.tablextsKeyMap.UpdateTSColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'xtsKeyMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsKeyMap.UpdateTSColumn) = value
            End Set
        End Property

        Public Function IsCreatedNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.CreatedColumn)
        End Function

        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tablextsKeyMap.UpdateTSColumn)
        End Function

        Public Sub SetUpdateTSNull()
            Me(Me.tablextsKeyMap.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class xsfCloudStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of xsfCloudStoreRow)

        Private columnCldStoreKey As Global.System.Data.DataColumn
        Private columnCldStoreType As Global.System.Data.DataColumn
        Private columnDriveName As Global.System.Data.DataColumn
        Private columnAPIURL As Global.System.Data.DataColumn
        Private columnDriveSecret As Global.System.Data.DataColumn
        Private columnAccountSecret As Global.System.Data.DataColumn
        Private columnUserSecret As Global.System.Data.DataColumn
        Private columnDefaultPathPattern As Global.System.Data.DataColumn
        Private columnActive As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xsfCloudStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CldStoreKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCldStoreKey
            End Get
        End Property

        Public ReadOnly Property CldStoreTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCldStoreType
            End Get
        End Property

        Public ReadOnly Property DriveNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriveName
            End Get
        End Property

        Public ReadOnly Property APIURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPIURL
            End Get
        End Property

        Public ReadOnly Property DriveSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriveSecret
            End Get
        End Property

        Public ReadOnly Property AccountSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountSecret
            End Get
        End Property

        Public ReadOnly Property UserSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserSecret
            End Get
        End Property

        Public ReadOnly Property DefaultPathPatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultPathPattern
            End Get
        End Property

        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xsfCloudStoreRow
            Get
                Return CType(Me.Rows(index), xsfCloudStoreRow)
            End Get
        End Property

        Public Function FindByCldStoreKey(ByVal CldStoreKey As Global.System.Guid) As xsfCloudStoreRow
            Return CType(Me.Rows.Find(New Object() {CldStoreKey}), xsfCloudStoreRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xsfCloudStoreDataTable = CType(MyBase.Clone, xsfCloudStoreDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xsfCloudStoreDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCldStoreKey = MyBase.Columns("CldStoreKey")
            Me.columnCldStoreType = MyBase.Columns("CldStoreType")
            Me.columnDriveName = MyBase.Columns("DriveName")
            Me.columnAPIURL = MyBase.Columns("APIURL")
            Me.columnDriveSecret = MyBase.Columns("DriveSecret")
            Me.columnAccountSecret = MyBase.Columns("AccountSecret")
            Me.columnUserSecret = MyBase.Columns("UserSecret")
            Me.columnDefaultPathPattern = MyBase.Columns("DefaultPathPattern")
            Me.columnActive = MyBase.Columns("Active")
        End Sub

        Private Sub InitClass()
            Me.columnCldStoreKey = New Global.System.Data.DataColumn("CldStoreKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCldStoreKey)
            Me.columnCldStoreType = New Global.System.Data.DataColumn("CldStoreType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCldStoreType)
            Me.columnDriveName = New Global.System.Data.DataColumn("DriveName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriveName)
            Me.columnAPIURL = New Global.System.Data.DataColumn("APIURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPIURL)
            Me.columnDriveSecret = New Global.System.Data.DataColumn("DriveSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriveSecret)
            Me.columnAccountSecret = New Global.System.Data.DataColumn("AccountSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountSecret)
            Me.columnUserSecret = New Global.System.Data.DataColumn("UserSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserSecret)
            Me.columnDefaultPathPattern = New Global.System.Data.DataColumn("DefaultPathPattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPathPattern)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xsfCloudStoreKey1", New Global.System.Data.DataColumn() {Me.columnCldStoreKey}, true))
            Me.columnCldStoreKey.AllowDBNull = false
            Me.columnCldStoreKey.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xsfCloudStoreRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xsfCloudStoreRow)
        End Function
    End Class

    Partial Public Class xsfCloudStoreRow
        Inherits Global.System.Data.DataRow

        Private tablexsfCloudStore As xsfCloudStoreDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablexsfCloudStore = CType(Me.Table, xsfCloudStoreDataTable)
        End Sub

        Public Property CldStoreKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tablexsfCloudStore.CldStoreKeyColumn), Global.System.Guid)
            End Get
            Set
                Me(Me.tablexsfCloudStore.CldStoreKeyColumn) = value
            End Set
        End Property

        Public Property CldStoreType() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.CldStoreTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CldStoreType' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.CldStoreTypeColumn) = value
            End Set
        End Property

        Public Property DriveName() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.DriveNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriveName' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.DriveNameColumn) = value
            End Set
        End Property

        Public Property APIURL() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.APIURLColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APIURL' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.APIURLColumn) = value
            End Set
        End Property

        Public Property DriveSecret() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.DriveSecretColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriveSecret' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.DriveSecretColumn) = value
            End Set
        End Property

        Public Property AccountSecret() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.AccountSecretColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountSecret' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.AccountSecretColumn) = value
            End Set
        End Property

        Public Property UserSecret() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.UserSecretColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserSecret' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.UserSecretColumn) = value
            End Set
        End Property

        Public Property DefaultPathPattern() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.DefaultPathPatternColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultPathPattern' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.DefaultPathPatternColumn) = value
            End Set
        End Property

        Public Property Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablexsfCloudStore.ActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'xsfCloudStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfCloudStore.ActiveColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class RSFolderDataTable
        Inherits Global.System.Data.TypedTableBase(Of RSFolderRow)

        Private columnTarget As Global.System.Data.DataColumn
        Private columnSource As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RSFolder"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarget
            End Get
        End Property

        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As RSFolderRow
            Get
                Return CType(Me.Rows(index), RSFolderRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RSFolderDataTable = CType(MyBase.Clone, RSFolderDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RSFolderDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTarget = MyBase.Columns("Target")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnTarget = New Global.System.Data.DataColumn("Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("RSFolderKey1", New Global.System.Data.DataColumn() {Me.columnTarget}, true))
            Me.columnTarget.AllowDBNull = false
            Me.columnTarget.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RSFolderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RSFolderRow)
        End Function
    End Class

    Partial Public Class RSFolderRow
        Inherits Global.System.Data.DataRow

        Private tableRSFolder As RSFolderDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRSFolder = CType(Me.Table, RSFolderDataTable)
        End Sub

        Public Property Target() As String
            Get
                Return CType(Me(Me.tableRSFolder.TargetColumn), String)
            End Get
            Set
                Me(Me.tableRSFolder.TargetColumn) = value
            End Set
        End Property

        Public Property Source() As String
            Get
                Try
                    Return CType(Me(Me.tableRSFolder.SourceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table 'RSFolder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSFolder.SourceColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableRSFolder.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'RSFolder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSFolder.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class FileCleanupDataTable
        Inherits Global.System.Data.TypedTableBase(Of FileCleanupRow)

        Private columnGroupID As Global.System.Data.DataColumn
        Private columnFileSpec As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FileCleanup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property GroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupID
            End Get
        End Property

        Public ReadOnly Property FileSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileSpec
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FileCleanupRow
            Get
                Return CType(Me.Rows(index), FileCleanupRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileCleanupDataTable = CType(MyBase.Clone, FileCleanupDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileCleanupDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnFileSpec = MyBase.Columns("FileSpec")
        End Sub

        Private Sub InitClass()
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnFileSpec = New Global.System.Data.DataColumn("FileSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileSpec)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileCleanupRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileCleanupRow)
        End Function
    End Class

    Partial Public Class FileCleanupRow
        Inherits Global.System.Data.DataRow

        Private tableFileCleanup As FileCleanupDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFileCleanup = CType(Me.Table, FileCleanupDataTable)
        End Sub

        Public Property GroupID() As String
            Get
                Try
                    Return CType(Me(Me.tableFileCleanup.GroupIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupID' in table 'FileCleanup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileCleanup.GroupIDColumn) = value
            End Set
        End Property

        Public Property FileSpec() As String
            Get
                Try
                    Return CType(Me(Me.tableFileCleanup.FileSpecColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileSpec' in table 'FileCleanup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileCleanup.FileSpecColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class FileCleanupGroupDataTable
        Inherits Global.System.Data.TypedTableBase(Of FileCleanupGroupRow)

        Private columnGroupID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FileCleanupGroup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property GroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupID
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FileCleanupGroupRow
            Get
                Return CType(Me.Rows(index), FileCleanupGroupRow)
            End Get
        End Property

        Public Function FindByGroupID(ByVal GroupID As String) As FileCleanupGroupRow
            Return CType(Me.Rows.Find(New Object() {GroupID}), FileCleanupGroupRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileCleanupGroupDataTable = CType(MyBase.Clone, FileCleanupGroupDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileCleanupGroupDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("FileCleanupGroupKey1", New Global.System.Data.DataColumn() {Me.columnGroupID}, true))
            Me.columnGroupID.AllowDBNull = false
            Me.columnGroupID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileCleanupGroupRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileCleanupGroupRow)
        End Function
    End Class

    Partial Public Class FileCleanupGroupRow
        Inherits Global.System.Data.DataRow

        Private tableFileCleanupGroup As FileCleanupGroupDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFileCleanupGroup = CType(Me.Table, FileCleanupGroupDataTable)
        End Sub

        Public Property GroupID() As String
            Get
                Return CType(Me(Me.tableFileCleanupGroup.GroupIDColumn), String)
            End Get
            Set
                Me(Me.tableFileCleanupGroup.GroupIDColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableFileCleanupGroup.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'FileCleanupGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileCleanupGroup.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class IISMappingDataTable
        Inherits Global.System.Data.TypedTableBase(Of IISMappingRow)

        Private columnextension As Global.System.Data.DataColumn
        Private columnStatus As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "IISMapping"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property extensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnextension
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As IISMappingRow
            Get
                Return CType(Me.Rows(index), IISMappingRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IISMappingDataTable = CType(MyBase.Clone, IISMappingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IISMappingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnextension = MyBase.Columns("extension")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub

        Private Sub InitClass()
            Me.columnextension = New Global.System.Data.DataColumn("extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnextension)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("IISMappingKey1", New Global.System.Data.DataColumn() {Me.columnextension}, true))
            Me.columnextension.AllowDBNull = false
            Me.columnextension.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IISMappingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IISMappingRow)
        End Function
    End Class

    Partial Public Class IISMappingRow
        Inherits Global.System.Data.DataRow

        Private tableIISMapping As IISMappingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIISMapping = CType(Me.Table, IISMappingDataTable)
        End Sub

        Public Property extension() As String
            Get
                Return CType(Me(Me.tableIISMapping.extensionColumn), String)
            End Get
            Set
                Me(Me.tableIISMapping.extensionColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableIISMapping.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'IISMapping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIISMapping.StatusColumn) = value
            End Set
        End Property

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableIISMapping.StatusColumn)
        End Function

        Public Sub SetStatusNull()
            Me(Me.tableIISMapping.StatusColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class SQLJobDataTable
        Inherits Global.System.Data.TypedTableBase(Of SQLJobRow)

        Private columnddText As Global.System.Data.DataColumn
        Private columnJobName As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnStatus As Global.System.Data.DataColumn
        Private columnFileSpec As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SQLJob"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ddTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnddText
            End Get
        End Property

        Public ReadOnly Property JobNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobName
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property FileSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileSpec
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As SQLJobRow
            Get
                Return CType(Me.Rows(index), SQLJobRow)
            End Get
        End Property

        Public Function FindByddText(ByVal ddText As String) As SQLJobRow
            Return CType(Me.Rows.Find(New Object() {ddText}), SQLJobRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SQLJobDataTable = CType(MyBase.Clone, SQLJobDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SQLJobDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnddText = MyBase.Columns("ddText")
            Me.columnJobName = MyBase.Columns("JobName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnFileSpec = MyBase.Columns("FileSpec")
        End Sub

        Private Sub InitClass()
            Me.columnddText = New Global.System.Data.DataColumn("ddText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnddText)
            Me.columnJobName = New Global.System.Data.DataColumn("JobName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnFileSpec = New Global.System.Data.DataColumn("FileSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileSpec)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SQLJobKey1", New Global.System.Data.DataColumn() {Me.columnddText}, true))
            Me.columnddText.AllowDBNull = false
            Me.columnddText.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SQLJobRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SQLJobRow)
        End Function
    End Class

    Partial Public Class SQLJobRow
        Inherits Global.System.Data.DataRow

        Private tableSQLJob As SQLJobDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSQLJob = CType(Me.Table, SQLJobDataTable)
        End Sub

        Public Property ddText() As String
            Get
                Return CType(Me(Me.tableSQLJob.ddTextColumn), String)
            End Get
            Set
                Me(Me.tableSQLJob.ddTextColumn) = value
            End Set
        End Property

        Public Property JobName() As String
            Get
                Try
                    Return CType(Me(Me.tableSQLJob.JobNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobName' in table 'SQLJob' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLJob.JobNameColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableSQLJob.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'SQLJob' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLJob.DescriptionColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableSQLJob.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'SQLJob' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLJob.StatusColumn) = value
            End Set
        End Property

        Public Property FileSpec() As String
            Get
                Try
                    Return CType(Me(Me.tableSQLJob.FileSpecColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileSpec' in table 'SQLJob' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLJob.FileSpecColumn) = value
            End Set
        End Property

        Public Function IsJobNameNull() As Boolean
            Return Me.IsNull(Me.tableSQLJob.JobNameColumn)
        End Function

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableSQLJob.StatusColumn)
        End Function

        Public Sub SetStatusNull()
            Me(Me.tableSQLJob.StatusColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class UCRoleDataTable
        Inherits Global.System.Data.TypedTableBase(Of UCRoleRow)

        Private columnRoleName As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "UCRole"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property RoleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleName
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UCRoleRow
            Get
                Return CType(Me.Rows(index), UCRoleRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UCRoleDataTable = CType(MyBase.Clone, UCRoleDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UCRoleDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRoleName = MyBase.Columns("RoleName")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnRoleName = New Global.System.Data.DataColumn("RoleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UCRoleKey1", New Global.System.Data.DataColumn() {Me.columnRoleName}, true))
            Me.columnRoleName.AllowDBNull = false
            Me.columnRoleName.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UCRoleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UCRoleRow)
        End Function
    End Class

    Partial Public Class UCRoleRow
        Inherits Global.System.Data.DataRow

        Private tableUCRole As UCRoleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUCRole = CType(Me.Table, UCRoleDataTable)
        End Sub

        Public Property RoleName() As String
            Get
                Return CType(Me(Me.tableUCRole.RoleNameColumn), String)
            End Get
            Set
                Me(Me.tableUCRole.RoleNameColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableUCRole.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'UCRole' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCRole.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class RSFolderPermitDataTable
        Inherits Global.System.Data.TypedTableBase(Of RSFolderPermitRow)

        Private columnTarget As Global.System.Data.DataColumn
        Private columnGroupUserName As Global.System.Data.DataColumn
        Private columnRoleName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RSFolderPermit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarget
            End Get
        End Property

        Public ReadOnly Property RoleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleName
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As RSFolderPermitRow
            Get
                Return CType(Me.Rows(index), RSFolderPermitRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RSFolderPermitDataTable = CType(MyBase.Clone, RSFolderPermitDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RSFolderPermitDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTarget = MyBase.Columns("Target")
            Me.columnGroupUserName = MyBase.Columns("GroupUserName")
            Me.columnRoleName = MyBase.Columns("RoleName")
        End Sub

        Private Sub InitClass()
            Me.columnTarget = New Global.System.Data.DataColumn("Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarget)
            Me.columnGroupUserName = New Global.System.Data.DataColumn("GroupUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupUserName)
            Me.columnRoleName = New Global.System.Data.DataColumn("RoleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleName)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RSFolderPermitRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RSFolderPermitRow)
        End Function
    End Class

    Partial Public Class RSFolderPermitRow
        Inherits Global.System.Data.DataRow

        Private tableRSFolderPermit As RSFolderPermitDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRSFolderPermit = CType(Me.Table, RSFolderPermitDataTable)
        End Sub

        Public Property Target() As String
            Get
                Try
                    Return CType(Me(Me.tableRSFolderPermit.TargetColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Target' in table 'RSFolderPermit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSFolderPermit.TargetColumn) = value
            End Set
        End Property

        Public Property RoleName() As String
            Get
                Try
                    Return CType(Me(Me.tableRSFolderPermit.RoleNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoleName' in table 'RSFolderPermit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSFolderPermit.RoleNameColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class SQLFullTextIndexDataTable
        Inherits Global.System.Data.TypedTableBase(Of SQLFullTextIndexRow)

        Private columnTableName As Global.System.Data.DataColumn
        Private columnColumnName As Global.System.Data.DataColumn
        Private columnKeyIndex As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SQLFullTextIndex"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property

        Public ReadOnly Property ColumnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnName
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As SQLFullTextIndexRow
            Get
                Return CType(Me.Rows(index), SQLFullTextIndexRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SQLFullTextIndexDataTable = CType(MyBase.Clone, SQLFullTextIndexDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SQLFullTextIndexDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnColumnName = MyBase.Columns("ColumnName")
            Me.columnKeyIndex = MyBase.Columns("KeyIndex")
        End Sub

        Private Sub InitClass()
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnColumnName = New Global.System.Data.DataColumn("ColumnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnName)
            Me.columnKeyIndex = New Global.System.Data.DataColumn("KeyIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyIndex)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SQLFullTextIndexRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SQLFullTextIndexRow)
        End Function
    End Class

    Partial Public Class SQLFullTextIndexRow
        Inherits Global.System.Data.DataRow

        Private tableSQLFullTextIndex As SQLFullTextIndexDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSQLFullTextIndex = CType(Me.Table, SQLFullTextIndexDataTable)
        End Sub

        Public Property TableName() As String
            Get
                Try
                    Return CType(Me(Me.tableSQLFullTextIndex.TableNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'SQLFullTextIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLFullTextIndex.TableNameColumn) = value
            End Set
        End Property

        Public Property ColumnName() As String
            Get
                Try
                    Return CType(Me(Me.tableSQLFullTextIndex.ColumnNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColumnName' in table 'SQLFullTextIndex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSQLFullTextIndex.ColumnNameColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class CSTListDataTable
        Inherits Global.System.Data.TypedTableBase(Of CSTListRow)

        Private columnCSTID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CSTList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As CSTListRow
            Get
                Return CType(Me.Rows(index), CSTListRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CSTListDataTable = CType(MyBase.Clone, CSTListDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CSTListDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCSTID = MyBase.Columns("CSTID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnCSTID = New Global.System.Data.DataColumn("CSTID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CSTListKey1", New Global.System.Data.DataColumn() {Me.columnCSTID}, true))
            Me.columnCSTID.AllowDBNull = false
            Me.columnCSTID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CSTListRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CSTListRow)
        End Function
    End Class

    Partial Public Class CSTListRow
        Inherits Global.System.Data.DataRow

        Private tableCSTList As CSTListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCSTList = CType(Me.Table, CSTListDataTable)
        End Sub

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableCSTList.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'CSTList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSTList.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class BFACFGItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of BFACFGItemRow)

        Private columnCfgItemKey As Global.System.Data.DataColumn
        Private columnCfgVersion As Global.System.Data.DataColumn
        Private columnItemName As Global.System.Data.DataColumn
        Private columnValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BFACFGItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CfgItemKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCfgItemKey
            End Get
        End Property

        Public ReadOnly Property CfgVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCfgVersion
            End Get
        End Property

        Public ReadOnly Property ItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemName
            End Get
        End Property

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As BFACFGItemRow
            Get
                Return CType(Me.Rows(index), BFACFGItemRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BFACFGItemDataTable = CType(MyBase.Clone, BFACFGItemDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BFACFGItemDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCfgItemKey = MyBase.Columns("CfgItemKey")
            Me.columnCfgVersion = MyBase.Columns("CfgVersion")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnValue = MyBase.Columns("Value")
        End Sub

        Private Sub InitClass()
            Me.columnCfgItemKey = New Global.System.Data.DataColumn("CfgItemKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCfgItemKey)
            Me.columnCfgVersion = New Global.System.Data.DataColumn("CfgVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCfgVersion)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BFACFGItemKey1", New Global.System.Data.DataColumn() {Me.columnCfgItemKey}, true))
            Me.columnCfgItemKey.AllowDBNull = false
            Me.columnCfgItemKey.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BFACFGItemRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BFACFGItemRow)
        End Function
    End Class

    Partial Public Class BFACFGItemRow
        Inherits Global.System.Data.DataRow

        Private tableBFACFGItem As BFACFGItemDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBFACFGItem = CType(Me.Table, BFACFGItemDataTable)
        End Sub

        Public Property ItemName() As String
            Get
                Try
                    Return CType(Me(Me.tableBFACFGItem.ItemNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'BFACFGItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBFACFGItem.ItemNameColumn) = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Try
                    Return CType(Me(Me.tableBFACFGItem.ValueColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'BFACFGItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBFACFGItem.ValueColumn) = value
            End Set
        End Property

        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tableBFACFGItem.ValueColumn)
        End Function

    End Class

    Partial Public Class UserValuesDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserValuesRow)

        Private columnCfgItemKey As Global.System.Data.DataColumn
        Private columnUserKey As Global.System.Data.DataColumn
        Private columnValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "UserValues"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CfgItemKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCfgItemKey
            End Get
        End Property

        Public ReadOnly Property UserKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UserValuesRow
            Get
                Return CType(Me.Rows(index), UserValuesRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserValuesDataTable = CType(MyBase.Clone, UserValuesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserValuesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCfgItemKey = MyBase.Columns("CfgItemKey")
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnValue = MyBase.Columns("Value")
        End Sub

        Private Sub InitClass()
            Me.columnCfgItemKey = New Global.System.Data.DataColumn("CfgItemKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCfgItemKey)
            Me.columnUserKey = New Global.System.Data.DataColumn("UserKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserValuesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserValuesRow)
        End Function
    End Class

    Partial Public Class UserValuesRow
        Inherits Global.System.Data.DataRow

        Private tableUserValues As UserValuesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserValues = CType(Me.Table, UserValuesDataTable)
        End Sub

        Public Property UserKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableUserValues.UserKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserKey' in table 'UserValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserValues.UserKeyColumn) = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Try
                    Return CType(Me(Me.tableUserValues.ValueColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'UserValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserValues.ValueColumn) = value
            End Set
        End Property

        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tableUserValues.ValueColumn)
        End Function

    End Class

    Partial Public Class BFACFGVersionDataTable
        Inherits Global.System.Data.TypedTableBase(Of BFACFGVersionRow)

        Private columnCfgVersion As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BFACFGVersion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CfgVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCfgVersion
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As BFACFGVersionRow
            Get
                Return CType(Me.Rows(index), BFACFGVersionRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BFACFGVersionDataTable = CType(MyBase.Clone, BFACFGVersionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BFACFGVersionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCfgVersion = MyBase.Columns("CfgVersion")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnCfgVersion = New Global.System.Data.DataColumn("CfgVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCfgVersion)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BFACFGVersionKey1", New Global.System.Data.DataColumn() {Me.columnCfgVersion}, true))
            Me.columnCfgVersion.AllowDBNull = false
            Me.columnCfgVersion.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BFACFGVersionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BFACFGVersionRow)
        End Function
    End Class

    Partial Public Class BFACFGVersionRow
        Inherits Global.System.Data.DataRow

        Private tableBFACFGVersion As BFACFGVersionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBFACFGVersion = CType(Me.Table, BFACFGVersionDataTable)
        End Sub

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableBFACFGVersion.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'BFACFGVersion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBFACFGVersion.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class TemplateListDataTable
        Inherits Global.System.Data.TypedTableBase(Of TemplateListRow)

        Private columnTemplateKey As Global.System.Data.DataColumn
        Private columnDocTypeKey As Global.System.Data.DataColumn
        Private columnTemplateName As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnDivisionID As Global.System.Data.DataColumn
        Private columnCustomerID As Global.System.Data.DataColumn
        Private columnDocReference As Global.System.Data.DataColumn
        Private columnSeqData As Global.System.Data.DataColumn
        Private columnTemplateType As Global.System.Data.DataColumn
        Private columnSubtype As Global.System.Data.DataColumn
        Private columnProjectSubtype As Global.System.Data.DataColumn
        Private columnDefaultInclude As Global.System.Data.DataColumn
        Private columnHasBookmarks As Global.System.Data.DataColumn
        Private columnESign As Global.System.Data.DataColumn
        Private columnbinType As Global.System.Data.DataColumn
        Private columnUpdated As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TemplateList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TemplateKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplateKey
            End Get
        End Property

        Public ReadOnly Property DocTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTypeKey
            End Get
        End Property

        Public ReadOnly Property TemplateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplateName
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property DivisionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionID
            End Get
        End Property

        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property

        Public ReadOnly Property DocReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocReference
            End Get
        End Property

        Public ReadOnly Property SeqDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeqData
            End Get
        End Property

        Public ReadOnly Property TemplateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplateType
            End Get
        End Property

        Public ReadOnly Property SubtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtype
            End Get
        End Property

        Public ReadOnly Property ProjectSubtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectSubtype
            End Get
        End Property

        Public ReadOnly Property ESignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESign
            End Get
        End Property

        Public ReadOnly Property binTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbinType
            End Get
        End Property

        Public ReadOnly Property UpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdated
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TemplateListRow
            Get
                Return CType(Me.Rows(index), TemplateListRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TemplateListDataTable = CType(MyBase.Clone, TemplateListDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TemplateListDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTemplateKey = MyBase.Columns("TemplateKey")
            Me.columnDocTypeKey = MyBase.Columns("DocTypeKey")
            Me.columnTemplateName = MyBase.Columns("TemplateName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnDocReference = MyBase.Columns("DocReference")
            Me.columnSeqData = MyBase.Columns("SeqData")
            Me.columnTemplateType = MyBase.Columns("TemplateType")
            Me.columnSubtype = MyBase.Columns("Subtype")
            Me.columnProjectSubtype = MyBase.Columns("ProjectSubtype")
            Me.columnDefaultInclude = MyBase.Columns("DefaultInclude")
            Me.columnHasBookmarks = MyBase.Columns("HasBookmarks")
            Me.columnESign = MyBase.Columns("ESign")
            Me.columnbinType = MyBase.Columns("binType")
            Me.columnUpdated = MyBase.Columns("Updated")
        End Sub

        Private Sub InitClass()
            Me.columnTemplateKey = New Global.System.Data.DataColumn("TemplateKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplateKey)
            Me.columnDocTypeKey = New Global.System.Data.DataColumn("DocTypeKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeKey)
            Me.columnTemplateName = New Global.System.Data.DataColumn("TemplateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplateName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDivisionID = New Global.System.Data.DataColumn("DivisionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnDocReference = New Global.System.Data.DataColumn("DocReference", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocReference)
            Me.columnSeqData = New Global.System.Data.DataColumn("SeqData", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeqData)
            Me.columnTemplateType = New Global.System.Data.DataColumn("TemplateType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplateType)
            Me.columnSubtype = New Global.System.Data.DataColumn("Subtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtype)
            Me.columnProjectSubtype = New Global.System.Data.DataColumn("ProjectSubtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectSubtype)
            Me.columnDefaultInclude = New Global.System.Data.DataColumn("DefaultInclude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultInclude)
            Me.columnHasBookmarks = New Global.System.Data.DataColumn("HasBookmarks", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasBookmarks)
            Me.columnESign = New Global.System.Data.DataColumn("ESign", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESign)
            Me.columnbinType = New Global.System.Data.DataColumn("binType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbinType)
            Me.columnUpdated = New Global.System.Data.DataColumn("Updated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("TemplateListKey1", New Global.System.Data.DataColumn() {Me.columnTemplateKey}, true))
            Me.columnTemplateKey.AllowDBNull = false
            Me.columnTemplateKey.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TemplateListRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TemplateListRow)
        End Function
    End Class

    Partial Public Class TemplateListRow
        Inherits Global.System.Data.DataRow

        Private tableTemplateList As TemplateListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemplateList = CType(Me.Table, TemplateListDataTable)
        End Sub

        Public Property TemplateKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTemplateList.TemplateKeyColumn), Global.System.Guid)
            End Get
            Set
                Me(Me.tableTemplateList.TemplateKeyColumn) = value
            End Set
        End Property

        Public Property DocTypeKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.DocTypeKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocTypeKey' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.DocTypeKeyColumn) = value
            End Set
        End Property

        Public Property TemplateName() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.TemplateNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemplateName' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.TemplateNameColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.DescriptionColumn) = value
            End Set
        End Property

        Public Property DivisionID() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.DivisionIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionID' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.DivisionIDColumn) = value
            End Set
        End Property

        Public Property CustomerID() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.CustomerIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.CustomerIDColumn) = value
            End Set
        End Property

        Public Property DocReference() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.DocReferenceColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocReference' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.DocReferenceColumn) = value
            End Set
        End Property

        Public Property TemplateType() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.TemplateTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemplateType' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.TemplateTypeColumn) = value
            End Set
        End Property

        Public Property Subtype() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.SubtypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtype' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.SubtypeColumn) = value
            End Set
        End Property

        Public Property ProjectSubtype() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.ProjectSubtypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectSubtype' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.ProjectSubtypeColumn) = value
            End Set
        End Property

        Public Property ESign() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.ESignColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESign' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.ESignColumn) = value
            End Set
        End Property

        Public Property binType() As String
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.binTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'binType' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.binTypeColumn) = value
            End Set
        End Property

        Public Property Updated() As Date
            Get
                Try
                    Return CType(Me(Me.tableTemplateList.UpdatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.UpdatedColumn) = value
            End Set
        End Property

        Public Function IsDocReferenceNull() As Boolean
            Return Me.IsNull(Me.tableTemplateList.DocReferenceColumn)
        End Function

        Public Sub SetDocReferenceNull()
            Me(Me.tableTemplateList.DocReferenceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubtypeNull() As Boolean
            Return Me.IsNull(Me.tableTemplateList.SubtypeColumn)
        End Function

        Public Function IsUpdatedNull() As Boolean
            Return Me.IsNull(Me.tableTemplateList.UpdatedColumn)
        End Function

    End Class

    Partial Public Class xsfDocTemplateDataTable
        Inherits Global.System.Data.TypedTableBase(Of xsfDocTemplateRow)

        Private columnTemplateKey As Global.System.Data.DataColumn
        Private columnDocTypeKey As Global.System.Data.DataColumn
        Private columnSiteName As Global.System.Data.DataColumn
        Private columnUserName As Global.System.Data.DataColumn
        Private columnFromUser As Global.System.Data.DataColumn
        Private columnTemplateName As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnActive As Global.System.Data.DataColumn
        Private columnDivisionID As Global.System.Data.DataColumn
        Private columnTemplateType As Global.System.Data.DataColumn
        Private columnSubtype As Global.System.Data.DataColumn
        Private columnSourceID As Global.System.Data.DataColumn
        Private columnbinType As Global.System.Data.DataColumn
        Private columnCreated As Global.System.Data.DataColumn
        Private columnUpdated As Global.System.Data.DataColumn
        Private columnTTName As Global.System.Data.DataColumn
        Private columnUpdateTS As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xsfDocTemplate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TemplateKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplateKey
            End Get
        End Property

        Public ReadOnly Property DocTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTypeKey
            End Get
        End Property

        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property

        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property

        Public ReadOnly Property FromUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromUser
            End Get
        End Property

        Public ReadOnly Property TemplateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplateName
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property

        Public ReadOnly Property DivisionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionID
            End Get
        End Property

        Public ReadOnly Property TemplateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplateType
            End Get
        End Property

        Public ReadOnly Property SubtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtype
            End Get
        End Property

        Public ReadOnly Property SourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceID
            End Get
        End Property

        Public ReadOnly Property binTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbinType
            End Get
        End Property

        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
            End Get
        End Property

        Public ReadOnly Property UpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdated
            End Get
        End Property

        Public ReadOnly Property TTNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTName
            End Get
        End Property

        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xsfDocTemplateRow
            Get
                Return CType(Me.Rows(index), xsfDocTemplateRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xsfDocTemplateDataTable = CType(MyBase.Clone, xsfDocTemplateDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xsfDocTemplateDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTemplateKey = MyBase.Columns("TemplateKey")
            Me.columnDocTypeKey = MyBase.Columns("DocTypeKey")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnFromUser = MyBase.Columns("FromUser")
            Me.columnTemplateName = MyBase.Columns("TemplateName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnTemplateType = MyBase.Columns("TemplateType")
            Me.columnSubtype = MyBase.Columns("Subtype")
            Me.columnSourceID = MyBase.Columns("SourceID")
            Me.columnbinType = MyBase.Columns("binType")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnUpdated = MyBase.Columns("Updated")
            Me.columnTTName = MyBase.Columns("TTName")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub

        Private Sub InitClass()
            Me.columnTemplateKey = New Global.System.Data.DataColumn("TemplateKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplateKey)
            Me.columnDocTypeKey = New Global.System.Data.DataColumn("DocTypeKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeKey)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnFromUser = New Global.System.Data.DataColumn("FromUser", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromUser)
            Me.columnTemplateName = New Global.System.Data.DataColumn("TemplateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplateName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnDivisionID = New Global.System.Data.DataColumn("DivisionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnTemplateType = New Global.System.Data.DataColumn("TemplateType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplateType)
            Me.columnSubtype = New Global.System.Data.DataColumn("Subtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtype)
            Me.columnSourceID = New Global.System.Data.DataColumn("SourceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceID)
            Me.columnbinType = New Global.System.Data.DataColumn("binType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbinType)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnUpdated = New Global.System.Data.DataColumn("Updated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated)
            Me.columnTTName = New Global.System.Data.DataColumn("TTName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTName)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xsfDocTemplateKey1", New Global.System.Data.DataColumn() {Me.columnTemplateKey}, true))
            Me.columnTemplateKey.AllowDBNull = false
            Me.columnTemplateKey.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xsfDocTemplateRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xsfDocTemplateRow)
        End Function
    End Class

    Partial Public Class xsfDocTemplateRow
        Inherits Global.System.Data.DataRow

        Private tablexsfDocTemplate As xsfDocTemplateDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablexsfDocTemplate = CType(Me.Table, xsfDocTemplateDataTable)
        End Sub

        Public Property TemplateKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tablexsfDocTemplate.TemplateKeyColumn), Global.System.Guid)
            End Get
            Set
                Me(Me.tablexsfDocTemplate.TemplateKeyColumn) = value
            End Set
        End Property

        Public Property DocTypeKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.DocTypeKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocTypeKey' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.DocTypeKeyColumn) = value
            End Set
        End Property

        Public Property SiteName() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.SiteNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.SiteNameColumn) = value
            End Set
        End Property

        Public Property UserName() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.UserNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.UserNameColumn) = value
            End Set
        End Property

        Public Property FromUser() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.FromUserColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromUser' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.FromUserColumn) = value
            End Set
        End Property

        Public Property TemplateName() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.TemplateNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemplateName' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.TemplateNameColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.DescriptionColumn) = value
            End Set
        End Property

        Public Property Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.ActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.ActiveColumn) = value
            End Set
        End Property

        Public Property DivisionID() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.DivisionIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionID' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.DivisionIDColumn) = value
            End Set
        End Property

        Public Property TemplateType() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.TemplateTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemplateType' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.TemplateTypeColumn) = value
            End Set
        End Property

        Public Property Subtype() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.SubtypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtype' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.SubtypeColumn) = value
            End Set
        End Property

        Public Property SourceID() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.SourceIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceID' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.SourceIDColumn) = value
            End Set
        End Property

        Public Property binType() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.binTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'binType' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.binTypeColumn) = value
            End Set
        End Property

        Public Property Created() As Date
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.CreatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.CreatedColumn) = value
            End Set
        End Property

        Public Property Updated() As Date
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.UpdatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.UpdatedColumn) = value
            End Set
        End Property

        Public Property TTName() As String
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.TTNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTName' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.TTNameColumn) = value
            End Set
        End Property

        Public Property UpdateTS() As Byte()
            Get
                Try
                    Return CType(Me(Me.tablexsfDocTemplate.UpdateTSColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'xsfDocTemplate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfDocTemplate.UpdateTSColumn) = value
            End Set
        End Property

        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tablexsfDocTemplate.SiteNameColumn)
        End Function

        Public Sub SetSiteNameNull()
            Me(Me.tablexsfDocTemplate.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tablexsfDocTemplate.UserNameColumn)
        End Function

        Public Function IsFromUserNull() As Boolean
            Return Me.IsNull(Me.tablexsfDocTemplate.FromUserColumn)
        End Function

        Public Sub SetFromUserNull()
            Me(Me.tablexsfDocTemplate.FromUserColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubtypeNull() As Boolean
            Return Me.IsNull(Me.tablexsfDocTemplate.SubtypeColumn)
        End Function

        Public Function IsCreatedNull() As Boolean
            Return Me.IsNull(Me.tablexsfDocTemplate.CreatedColumn)
        End Function

        Public Function IsUpdatedNull() As Boolean
            Return Me.IsNull(Me.tablexsfDocTemplate.UpdatedColumn)
        End Function

        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tablexsfDocTemplate.UpdateTSColumn)
        End Function

        Public Sub SetUpdateTSNull()
            Me(Me.tablexsfDocTemplate.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class BrowserAgentTagDataTable
        Inherits Global.System.Data.TypedTableBase(Of BrowserAgentTagRow)

        Private columnTag As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BrowserAgentTag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As BrowserAgentTagRow
            Get
                Return CType(Me.Rows(index), BrowserAgentTagRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BrowserAgentTagDataTable = CType(MyBase.Clone, BrowserAgentTagDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BrowserAgentTagDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnTag = New Global.System.Data.DataColumn("Tag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BrowserAgentTagKey1", New Global.System.Data.DataColumn() {Me.columnTag}, true))
            Me.columnTag.AllowDBNull = false
            Me.columnTag.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BrowserAgentTagRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BrowserAgentTagRow)
        End Function
    End Class

    Partial Public Class BrowserAgentTagRow
        Inherits Global.System.Data.DataRow

        Private tableBrowserAgentTag As BrowserAgentTagDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBrowserAgentTag = CType(Me.Table, BrowserAgentTagDataTable)
        End Sub

        Public Property Tag() As String
            Get
                Return CType(Me(Me.tableBrowserAgentTag.TagColumn), String)
            End Get
            Set
                Me(Me.tableBrowserAgentTag.TagColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableBrowserAgentTag.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'BrowserAgentTag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBrowserAgentTag.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class FarmPointDataTable
        Inherits Global.System.Data.TypedTableBase(Of FarmPointRow)

        Private columnServerGroup As Global.System.Data.DataColumn
        Private columnServerID As Global.System.Data.DataColumn
        Private columnServerName As Global.System.Data.DataColumn
        Private columnAppName As Global.System.Data.DataColumn
        Private columnAppPort As Global.System.Data.DataColumn
        Private columnClientHttp As Global.System.Data.DataColumn
        Private columnClientUsesSSL As Global.System.Data.DataColumn
        Private columnAppRoot As Global.System.Data.DataColumn
        Private columnAppLogPath As Global.System.Data.DataColumn
        Private columnNodeType As Global.System.Data.DataColumn
        Private columnCachePDSSec As Global.System.Data.DataColumn
        Private columnCacheVSSec As Global.System.Data.DataColumn
        Private columnPDSPath As Global.System.Data.DataColumn
        Private columnFDSPath As Global.System.Data.DataColumn
        Private columnSessionStateServer As Global.System.Data.DataColumn
        Private columnNodeState As Global.System.Data.DataColumn
        Private columnNote As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FarmPoint"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ServerGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerGroup
            End Get
        End Property

        Public ReadOnly Property ServerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerID
            End Get
        End Property

        Public ReadOnly Property ServerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerName
            End Get
        End Property

        Public ReadOnly Property AppNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppName
            End Get
        End Property

        Public ReadOnly Property AppPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppPort
            End Get
        End Property

        Public ReadOnly Property ClientHttpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientHttp
            End Get
        End Property

        Public ReadOnly Property ClientUsesSSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientUsesSSL
            End Get
        End Property

        Public ReadOnly Property AppRootColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppRoot
            End Get
        End Property

        Public ReadOnly Property AppLogPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppLogPath
            End Get
        End Property

        Public ReadOnly Property NodeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNodeType
            End Get
        End Property

        Public ReadOnly Property CachePDSSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCachePDSSec
            End Get
        End Property

        Public ReadOnly Property CacheVSSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCacheVSSec
            End Get
        End Property

        Public ReadOnly Property PDSPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDSPath
            End Get
        End Property

        Public ReadOnly Property FDSPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFDSPath
            End Get
        End Property

        Public ReadOnly Property SessionStateServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSessionStateServer
            End Get
        End Property

        Public ReadOnly Property NodeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNodeState
            End Get
        End Property

        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FarmPointRow
            Get
                Return CType(Me.Rows(index), FarmPointRow)
            End Get
        End Property

        Public Overloads Sub AddFarmPointRow(ByVal row As FarmPointRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFarmPointRow(ByVal ServerGroup As String, ByVal ServerID As String, ByVal ServerName As String, ByVal AppName As String, ByVal AppPort As Integer, ByVal ClientHttp As String, ByVal ClientUsesSSL As Boolean, ByVal AppRoot As String, ByVal AppLogPath As String, ByVal NodeType As String, ByVal CachePDSSec As Integer, ByVal CacheVSSec As Integer, ByVal PDSPath As String, ByVal FDSPath As String, ByVal SessionStateServer As String, ByVal NodeState As String, ByVal Note As String) As FarmPointRow
            Dim rowFarmPointRow As FarmPointRow = CType(Me.NewRow, FarmPointRow)
            Dim columnValuesArray() As Object = New Object() {ServerGroup, ServerID, ServerName, AppName, AppPort, ClientHttp, ClientUsesSSL, AppRoot, AppLogPath, NodeType, CachePDSSec, CacheVSSec, PDSPath, FDSPath, SessionStateServer, NodeState, Note}
            rowFarmPointRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFarmPointRow)
            Return rowFarmPointRow
        End Function

        Public Function FindByServerNameAppName(ByVal ServerName As String, ByVal AppName As String) As FarmPointRow
            Return CType(Me.Rows.Find(New Object() {ServerName, AppName}), FarmPointRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FarmPointDataTable = CType(MyBase.Clone, FarmPointDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FarmPointDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnServerGroup = MyBase.Columns("ServerGroup")
            Me.columnServerID = MyBase.Columns("ServerID")
            Me.columnServerName = MyBase.Columns("ServerName")
            Me.columnAppName = MyBase.Columns("AppName")
            Me.columnAppPort = MyBase.Columns("AppPort")
            Me.columnClientHttp = MyBase.Columns("ClientHttp")
            Me.columnClientUsesSSL = MyBase.Columns("ClientUsesSSL")
            Me.columnAppRoot = MyBase.Columns("AppRoot")
            Me.columnAppLogPath = MyBase.Columns("AppLogPath")
            Me.columnNodeType = MyBase.Columns("NodeType")
            Me.columnCachePDSSec = MyBase.Columns("CachePDSSec")
            Me.columnCacheVSSec = MyBase.Columns("CacheVSSec")
            Me.columnPDSPath = MyBase.Columns("PDSPath")
            Me.columnFDSPath = MyBase.Columns("FDSPath")
            Me.columnSessionStateServer = MyBase.Columns("SessionStateServer")
            Me.columnNodeState = MyBase.Columns("NodeState")
            Me.columnNote = MyBase.Columns("Note")
        End Sub

        Private Sub InitClass()
            Me.columnServerGroup = New Global.System.Data.DataColumn("ServerGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServerGroup)
            Me.columnServerID = New Global.System.Data.DataColumn("ServerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServerID)
            Me.columnServerName = New Global.System.Data.DataColumn("ServerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServerName)
            Me.columnAppName = New Global.System.Data.DataColumn("AppName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppName)
            Me.columnAppPort = New Global.System.Data.DataColumn("AppPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppPort)
            Me.columnClientHttp = New Global.System.Data.DataColumn("ClientHttp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientHttp)
            Me.columnClientUsesSSL = New Global.System.Data.DataColumn("ClientUsesSSL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientUsesSSL)
            Me.columnAppRoot = New Global.System.Data.DataColumn("AppRoot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppRoot)
            Me.columnAppLogPath = New Global.System.Data.DataColumn("AppLogPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppLogPath)
            Me.columnNodeType = New Global.System.Data.DataColumn("NodeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNodeType)
            Me.columnCachePDSSec = New Global.System.Data.DataColumn("CachePDSSec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCachePDSSec)
            Me.columnCacheVSSec = New Global.System.Data.DataColumn("CacheVSSec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCacheVSSec)
            Me.columnPDSPath = New Global.System.Data.DataColumn("PDSPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDSPath)
            Me.columnFDSPath = New Global.System.Data.DataColumn("FDSPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFDSPath)
            Me.columnSessionStateServer = New Global.System.Data.DataColumn("SessionStateServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSessionStateServer)
            Me.columnNodeState = New Global.System.Data.DataColumn("NodeState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNodeState)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("FarmPointKey1", New Global.System.Data.DataColumn() {Me.columnServerName, Me.columnAppName}, true))
            Me.columnServerName.AllowDBNull = false
            Me.columnAppName.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FarmPointRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FarmPointRow)
        End Function
    End Class

    Partial Public Class FarmPointRow
        Inherits Global.System.Data.DataRow

        Private tableFarmPoint As FarmPointDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFarmPoint = CType(Me.Table, FarmPointDataTable)
        End Sub

        Public Property ServerGroup() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.ServerGroupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerGroup' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.ServerGroupColumn) = value
            End Set
        End Property

        Public Property ServerID() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.ServerIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerID' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.ServerIDColumn) = value
            End Set
        End Property

        Public Property ServerName() As String
            Get
                Return CType(Me(Me.tableFarmPoint.ServerNameColumn), String)
            End Get
            Set
                Me(Me.tableFarmPoint.ServerNameColumn) = value
            End Set
        End Property

        Public Property AppName() As String
            Get
                Return CType(Me(Me.tableFarmPoint.AppNameColumn), String)
            End Get
            Set
                Me(Me.tableFarmPoint.AppNameColumn) = value
            End Set
        End Property

        Public Property AppPort() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.AppPortColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppPort' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.AppPortColumn) = value
            End Set
        End Property

        Public Property ClientHttp() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.ClientHttpColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientHttp' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.ClientHttpColumn) = value
            End Set
        End Property

        Public Property ClientUsesSSL() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.ClientUsesSSLColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientUsesSSL' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.ClientUsesSSLColumn) = value
            End Set
        End Property

        Public Property AppRoot() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.AppRootColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppRoot' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.AppRootColumn) = value
            End Set
        End Property

        Public Property AppLogPath() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.AppLogPathColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppLogPath' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.AppLogPathColumn) = value
            End Set
        End Property

        Public Property NodeType() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.NodeTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NodeType' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.NodeTypeColumn) = value
            End Set
        End Property

        Public Property CachePDSSec() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.CachePDSSecColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CachePDSSec' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.CachePDSSecColumn) = value
            End Set
        End Property

        Public Property CacheVSSec() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.CacheVSSecColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CacheVSSec' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.CacheVSSecColumn) = value
            End Set
        End Property

        Public Property PDSPath() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.PDSPathColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDSPath' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.PDSPathColumn) = value
            End Set
        End Property

        Public Property FDSPath() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.FDSPathColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FDSPath' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.FDSPathColumn) = value
            End Set
        End Property

        Public Property SessionStateServer() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.SessionStateServerColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SessionStateServer' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.SessionStateServerColumn) = value
            End Set
        End Property

        Public Property NodeState() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.NodeStateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NodeState' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.NodeStateColumn) = value
            End Set
        End Property

        Public Property Note() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPoint.NoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'FarmPoint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPoint.NoteColumn) = value
            End Set
        End Property

        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableFarmPoint.NoteColumn)
        End Function

    End Class

    Partial Public Class FarmPointNodeStatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of FarmPointNodeStatesRow)

        Private columnCode As Global.System.Data.DataColumn
        Private columnDescript As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FarmPointNodeStates"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property

        Public ReadOnly Property DescriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescript
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FarmPointNodeStatesRow
            Get
                Return CType(Me.Rows(index), FarmPointNodeStatesRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FarmPointNodeStatesDataTable = CType(MyBase.Clone, FarmPointNodeStatesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FarmPointNodeStatesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnDescript = MyBase.Columns("Descript")
        End Sub

        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnDescript = New Global.System.Data.DataColumn("Descript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescript)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("FarmPointNodeStatesKey1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FarmPointNodeStatesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FarmPointNodeStatesRow)
        End Function
    End Class

    Partial Public Class FarmPointNodeStatesRow
        Inherits Global.System.Data.DataRow

        Private tableFarmPointNodeStates As FarmPointNodeStatesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFarmPointNodeStates = CType(Me.Table, FarmPointNodeStatesDataTable)
        End Sub

        Public Property Code() As String
            Get
                Return CType(Me(Me.tableFarmPointNodeStates.CodeColumn), String)
            End Get
            Set
                Me(Me.tableFarmPointNodeStates.CodeColumn) = value
            End Set
        End Property

        Public Property Descript() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPointNodeStates.DescriptColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descript' in table 'FarmPointNodeStates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPointNodeStates.DescriptColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class FarmPointNodeTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of FarmPointNodeTypesRow)

        Private columnCode As Global.System.Data.DataColumn
        Private columnDescript As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FarmPointNodeTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property

        Public ReadOnly Property DescriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescript
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FarmPointNodeTypesRow
            Get
                Return CType(Me.Rows(index), FarmPointNodeTypesRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FarmPointNodeTypesDataTable = CType(MyBase.Clone, FarmPointNodeTypesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FarmPointNodeTypesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnDescript = MyBase.Columns("Descript")
        End Sub

        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnDescript = New Global.System.Data.DataColumn("Descript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescript)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("FarmPointNodeTypesKey1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FarmPointNodeTypesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FarmPointNodeTypesRow)
        End Function
    End Class

    Partial Public Class FarmPointNodeTypesRow
        Inherits Global.System.Data.DataRow

        Private tableFarmPointNodeTypes As FarmPointNodeTypesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFarmPointNodeTypes = CType(Me.Table, FarmPointNodeTypesDataTable)
        End Sub

        Public Property Code() As String
            Get
                Return CType(Me(Me.tableFarmPointNodeTypes.CodeColumn), String)
            End Get
            Set
                Me(Me.tableFarmPointNodeTypes.CodeColumn) = value
            End Set
        End Property

        Public Property Descript() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPointNodeTypes.DescriptColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descript' in table 'FarmPointNodeTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPointNodeTypes.DescriptColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class FarmPointCacheSecDataTable
        Inherits Global.System.Data.TypedTableBase(Of FarmPointCacheSecRow)

        Private columnValue As Global.System.Data.DataColumn
        Private columnDescript As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FarmPointCacheSec"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        Public ReadOnly Property DescriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescript
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FarmPointCacheSecRow
            Get
                Return CType(Me.Rows(index), FarmPointCacheSecRow)
            End Get
        End Property

        Public Overloads Sub AddFarmPointCacheSecRow(ByVal row As FarmPointCacheSecRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFarmPointCacheSecRow(ByVal Value As Integer, ByVal Descript As String) As FarmPointCacheSecRow
            Dim rowFarmPointCacheSecRow As FarmPointCacheSecRow = CType(Me.NewRow, FarmPointCacheSecRow)
            Dim columnValuesArray() As Object = New Object() {Value, Descript}
            rowFarmPointCacheSecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFarmPointCacheSecRow)
            Return rowFarmPointCacheSecRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FarmPointCacheSecDataTable = CType(MyBase.Clone, FarmPointCacheSecDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FarmPointCacheSecDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValue = MyBase.Columns("Value")
            Me.columnDescript = MyBase.Columns("Descript")
        End Sub

        Private Sub InitClass()
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnDescript = New Global.System.Data.DataColumn("Descript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescript)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("FarmPointCacheSecKey1", New Global.System.Data.DataColumn() {Me.columnValue}, true))
            Me.columnValue.AllowDBNull = false
            Me.columnValue.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FarmPointCacheSecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FarmPointCacheSecRow)
        End Function
    End Class

    Partial Public Class FarmPointCacheSecRow
        Inherits Global.System.Data.DataRow

        Private tableFarmPointCacheSec As FarmPointCacheSecDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFarmPointCacheSec = CType(Me.Table, FarmPointCacheSecDataTable)
        End Sub

        Public Property Value() As Integer
            Get
                Return CType(Me(Me.tableFarmPointCacheSec.ValueColumn), Integer)
            End Get
            Set
                Me(Me.tableFarmPointCacheSec.ValueColumn) = value
            End Set
        End Property

        Public Property Descript() As String
            Get
                Try
                    Return CType(Me(Me.tableFarmPointCacheSec.DescriptColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descript' in table 'FarmPointCacheSec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFarmPointCacheSec.DescriptColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class xsfArchiveDBDataTable
        Inherits Global.System.Data.TypedTableBase(Of xsfArchiveDBRow)

        Private columnArchiveDBN As Global.System.Data.DataColumn
        Private columnCreated As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xsfArchiveDB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ArchiveDBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchiveDBN
            End Get
        End Property

        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xsfArchiveDBRow
            Get
                Return CType(Me.Rows(index), xsfArchiveDBRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xsfArchiveDBDataTable = CType(MyBase.Clone, xsfArchiveDBDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xsfArchiveDBDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArchiveDBN = MyBase.Columns("ArchiveDBN")
            Me.columnCreated = MyBase.Columns("Created")
        End Sub

        Private Sub InitClass()
            Me.columnArchiveDBN = New Global.System.Data.DataColumn("ArchiveDBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchiveDBN)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xsfArchiveDBKey1", New Global.System.Data.DataColumn() {Me.columnArchiveDBN}, true))
            Me.columnArchiveDBN.AllowDBNull = false
            Me.columnArchiveDBN.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xsfArchiveDBRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xsfArchiveDBRow)
        End Function
    End Class

    Partial Public Class xsfArchiveDBRow
        Inherits Global.System.Data.DataRow

        Private tablexsfArchiveDB As xsfArchiveDBDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablexsfArchiveDB = CType(Me.Table, xsfArchiveDBDataTable)
        End Sub

        Public Property ArchiveDBN() As String
            Get
                Return CType(Me(Me.tablexsfArchiveDB.ArchiveDBNColumn), String)
            End Get
            Set
                Me(Me.tablexsfArchiveDB.ArchiveDBNColumn) = value
            End Set
        End Property

        Public Property Created() As Date
            Get
                Try
                    Return CType(Me(Me.tablexsfArchiveDB.CreatedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created' in table 'xsfArchiveDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablexsfArchiveDB.CreatedColumn) = value
            End Set
        End Property

        Public Function IsCreatedNull() As Boolean
            Return Me.IsNull(Me.tablexsfArchiveDB.CreatedColumn)
        End Function

    End Class

    Partial Public Class AgentInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of AgentInfoRow)

        Private columnddText As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnAgentMask As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AgentInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ddTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnddText
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property AgentMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentMask
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As AgentInfoRow
            Get
                Return CType(Me.Rows(index), AgentInfoRow)
            End Get
        End Property

        Public Function FindByddText(ByVal ddText As String) As AgentInfoRow
            Return CType(Me.Rows.Find(New Object() {ddText}), AgentInfoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AgentInfoDataTable = CType(MyBase.Clone, AgentInfoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AgentInfoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnddText = MyBase.Columns("ddText")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAgentMask = MyBase.Columns("AgentMask")
        End Sub

        Private Sub InitClass()
            Me.columnddText = New Global.System.Data.DataColumn("ddText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnddText)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAgentMask = New Global.System.Data.DataColumn("AgentMask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentMask)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("AgentInfoKey1", New Global.System.Data.DataColumn() {Me.columnddText}, true))
            Me.columnddText.AllowDBNull = false
            Me.columnddText.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AgentInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AgentInfoRow)
        End Function
    End Class

    Partial Public Class AgentInfoRow
        Inherits Global.System.Data.DataRow

        Private tableAgentInfo As AgentInfoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgentInfo = CType(Me.Table, AgentInfoDataTable)
        End Sub

        Public Property ddText() As String
            Get
                Return CType(Me(Me.tableAgentInfo.ddTextColumn), String)
            End Get
            Set
                Me(Me.tableAgentInfo.ddTextColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableAgentInfo.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AgentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgentInfo.DescriptionColumn) = value
            End Set
        End Property

        Public Property AgentMask() As String
            Get
                Try
                    Return CType(Me(Me.tableAgentInfo.AgentMaskColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentMask' in table 'AgentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgentInfo.AgentMaskColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class POPSSLModesDataTable
        Inherits Global.System.Data.TypedTableBase(Of POPSSLModesRow)

        Private columnCode As Global.System.Data.DataColumn
        Private columnDescript As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "POPSSLModes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property

        Public ReadOnly Property DescriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescript
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As POPSSLModesRow
            Get
                Return CType(Me.Rows(index), POPSSLModesRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POPSSLModesDataTable = CType(MyBase.Clone, POPSSLModesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POPSSLModesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnDescript = MyBase.Columns("Descript")
        End Sub

        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnDescript = New Global.System.Data.DataColumn("Descript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescript)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("POPSSLModesKey1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POPSSLModesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POPSSLModesRow)
        End Function
    End Class

    Partial Public Class POPSSLModesRow
        Inherits Global.System.Data.DataRow

        Private tablePOPSSLModes As POPSSLModesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOPSSLModes = CType(Me.Table, POPSSLModesDataTable)
        End Sub

        Public Property Code() As String
            Get
                Return CType(Me(Me.tablePOPSSLModes.CodeColumn), String)
            End Get
            Set
                Me(Me.tablePOPSSLModes.CodeColumn) = value
            End Set
        End Property

        Public Property Descript() As String
            Get
                Try
                    Return CType(Me(Me.tablePOPSSLModes.DescriptColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descript' in table 'POPSSLModes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOPSSLModes.DescriptColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class ManifestIDListDataTable
        Inherits Global.System.Data.TypedTableBase(Of ManifestIDListRow)

        Private columnIDTag As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ManifestIDList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property IDTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTag
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ManifestIDListRow
            Get
                Return CType(Me.Rows(index), ManifestIDListRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ManifestIDListDataTable = CType(MyBase.Clone, ManifestIDListDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ManifestIDListDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIDTag = MyBase.Columns("IDTag")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnIDTag = New Global.System.Data.DataColumn("IDTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTag)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ManifestIDListKey1", New Global.System.Data.DataColumn() {Me.columnIDTag}, true))
            Me.columnIDTag.AllowDBNull = false
            Me.columnIDTag.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ManifestIDListRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ManifestIDListRow)
        End Function
    End Class

    Partial Public Class ManifestIDListRow
        Inherits Global.System.Data.DataRow

        Private tableManifestIDList As ManifestIDListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableManifestIDList = CType(Me.Table, ManifestIDListDataTable)
        End Sub

        Public Property IDTag() As String
            Get
                Return CType(Me(Me.tableManifestIDList.IDTagColumn), String)
            End Get
            Set
                Me(Me.tableManifestIDList.IDTagColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableManifestIDList.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'ManifestIDList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManifestIDList.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class xtsDefaultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtsDefaultsRow)

        Private columnPartnerType As Global.System.Data.DataColumn
        Private columnValueName As Global.System.Data.DataColumn
        Private columnValueType As Global.System.Data.DataColumn
        Private columnValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xtsDefaults"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property PartnerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerType
            End Get
        End Property

        Public ReadOnly Property ValueNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueName
            End Get
        End Property

        Public ReadOnly Property ValueTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueType
            End Get
        End Property

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xtsDefaultsRow
            Get
                Return CType(Me.Rows(index), xtsDefaultsRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsDefaultsDataTable = CType(MyBase.Clone, xtsDefaultsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsDefaultsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPartnerType = MyBase.Columns("PartnerType")
            Me.columnValueName = MyBase.Columns("ValueName")
            Me.columnValueType = MyBase.Columns("ValueType")
            Me.columnValue = MyBase.Columns("Value")
        End Sub

        Private Sub InitClass()
            Me.columnPartnerType = New Global.System.Data.DataColumn("PartnerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerType)
            Me.columnValueName = New Global.System.Data.DataColumn("ValueName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueName)
            Me.columnValueType = New Global.System.Data.DataColumn("ValueType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueType)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsDefaultsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsDefaultsRow)
        End Function
    End Class

    Partial Public Class xtsDefaultsRow
        Inherits Global.System.Data.DataRow

        Private tablextsDefaults As xtsDefaultsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsDefaults = CType(Me.Table, xtsDefaultsDataTable)
        End Sub

        Public Property PartnerType() As String
            Get
                Try
                    Return CType(Me(Me.tablextsDefaults.PartnerTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartnerType' in table 'xtsDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsDefaults.PartnerTypeColumn) = value
            End Set
        End Property

        Public Property ValueName() As String
            Get
                Try
                    Return CType(Me(Me.tablextsDefaults.ValueNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueName' in table 'xtsDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsDefaults.ValueNameColumn) = value
            End Set
        End Property

        Public Property ValueType() As String
            Get
                Try
                    Return CType(Me(Me.tablextsDefaults.ValueTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueType' in table 'xtsDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsDefaults.ValueTypeColumn) = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Try
                    Return CType(Me(Me.tablextsDefaults.ValueColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'xtsDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsDefaults.ValueColumn) = value
            End Set
        End Property

        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tablextsDefaults.ValueColumn)
        End Function

    End Class

    Partial Public Class IconSizeChoicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of IconSizeChoicesRow)

        Private columnValue As Global.System.Data.DataColumn
        Private columnInfo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "IconSizeChoices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        Public ReadOnly Property InfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As IconSizeChoicesRow
            Get
                Return CType(Me.Rows(index), IconSizeChoicesRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IconSizeChoicesDataTable = CType(MyBase.Clone, IconSizeChoicesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IconSizeChoicesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValue = MyBase.Columns("Value")
            Me.columnInfo = MyBase.Columns("Info")
        End Sub

        Private Sub InitClass()
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnInfo = New Global.System.Data.DataColumn("Info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("IconSizeChoicesKey1", New Global.System.Data.DataColumn() {Me.columnValue}, true))
            Me.columnValue.AllowDBNull = false
            Me.columnValue.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IconSizeChoicesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IconSizeChoicesRow)
        End Function
    End Class

    Partial Public Class IconSizeChoicesRow
        Inherits Global.System.Data.DataRow

        Private tableIconSizeChoices As IconSizeChoicesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIconSizeChoices = CType(Me.Table, IconSizeChoicesDataTable)
        End Sub

        Public Property Value() As String
            Get
                Return CType(Me(Me.tableIconSizeChoices.ValueColumn), String)
            End Get
            Set
                Me(Me.tableIconSizeChoices.ValueColumn) = value
            End Set
        End Property

        Public Property Info() As String
            Get
                Try
                    Return CType(Me(Me.tableIconSizeChoices.InfoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Info' in table 'IconSizeChoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIconSizeChoices.InfoColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class xtsActionDefaultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtsActionDefaultsRow)

        Private columnTDActionKey As Global.System.Data.DataColumn
        Private columnTDGroup As Global.System.Data.DataColumn
        Private columnTDActionType As Global.System.Data.DataColumn
        Private columnTDStatus As Global.System.Data.DataColumn
        Private columnRecurs As Global.System.Data.DataColumn
        Private columnTDGet As Global.System.Data.DataColumn
        Private columnTDSend As Global.System.Data.DataColumn
        Private columnDeltaSince As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xtsActionDefaults"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TDActionKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDActionKey
            End Get
        End Property

        Public ReadOnly Property TDGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDGroup
            End Get
        End Property

        Public ReadOnly Property TDActionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDActionType
            End Get
        End Property

        Public ReadOnly Property TDStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDStatus
            End Get
        End Property

        Public ReadOnly Property RecursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurs
            End Get
        End Property

        Public ReadOnly Property TDGetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDGet
            End Get
        End Property

        Public ReadOnly Property TDSendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDSend
            End Get
        End Property

        Public ReadOnly Property DeltaSinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeltaSince
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xtsActionDefaultsRow
            Get
                Return CType(Me.Rows(index), xtsActionDefaultsRow)
            End Get
        End Property

        Public Function FindByTDActionKey(ByVal TDActionKey As Global.System.Guid) As xtsActionDefaultsRow
            Return CType(Me.Rows.Find(New Object() {TDActionKey}), xtsActionDefaultsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsActionDefaultsDataTable = CType(MyBase.Clone, xtsActionDefaultsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsActionDefaultsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTDActionKey = MyBase.Columns("TDActionKey")
            Me.columnTDGroup = MyBase.Columns("TDGroup")
            Me.columnTDActionType = MyBase.Columns("TDActionType")
            Me.columnTDStatus = MyBase.Columns("TDStatus")
            Me.columnRecurs = MyBase.Columns("Recurs")
            Me.columnTDGet = MyBase.Columns("TDGet")
            Me.columnTDSend = MyBase.Columns("TDSend")
            Me.columnDeltaSince = MyBase.Columns("DeltaSince")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnTDActionKey = New Global.System.Data.DataColumn("TDActionKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDActionKey)
            Me.columnTDGroup = New Global.System.Data.DataColumn("TDGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDGroup)
            Me.columnTDActionType = New Global.System.Data.DataColumn("TDActionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDActionType)
            Me.columnTDStatus = New Global.System.Data.DataColumn("TDStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDStatus)
            Me.columnRecurs = New Global.System.Data.DataColumn("Recurs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurs)
            Me.columnTDGet = New Global.System.Data.DataColumn("TDGet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDGet)
            Me.columnTDSend = New Global.System.Data.DataColumn("TDSend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDSend)
            Me.columnDeltaSince = New Global.System.Data.DataColumn("DeltaSince", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaSince)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xtsActionDefaultsKey1", New Global.System.Data.DataColumn() {Me.columnTDActionKey}, true))
            Me.columnTDActionKey.AllowDBNull = false
            Me.columnTDActionKey.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsActionDefaultsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsActionDefaultsRow)
        End Function
    End Class

    Partial Public Class xtsActionDefaultsRow
        Inherits Global.System.Data.DataRow

        Private tablextsActionDefaults As xtsActionDefaultsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsActionDefaults = CType(Me.Table, xtsActionDefaultsDataTable)
        End Sub

        Public Property TDActionKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tablextsActionDefaults.TDActionKeyColumn), Global.System.Guid)
            End Get
            Set
                Me(Me.tablextsActionDefaults.TDActionKeyColumn) = value
            End Set
        End Property

        Public Property TDGroup() As String
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.TDGroupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDGroup' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.TDGroupColumn) = value
            End Set
        End Property

        Public Property TDActionType() As String
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.TDActionTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDActionType' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.TDActionTypeColumn) = value
            End Set
        End Property

        Public Property TDStatus() As String
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.TDStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDStatus' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.TDStatusColumn) = value
            End Set
        End Property

        Public Property Recurs() As String
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.RecursColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recurs' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.RecursColumn) = value
            End Set
        End Property

        Public Property TDGet() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.TDGetColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDGet' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.TDGetColumn) = value
            End Set
        End Property

        Public Property TDSend() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.TDSendColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDSend' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.TDSendColumn) = value
            End Set
        End Property

        Public Property DeltaSince() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.DeltaSinceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeltaSince' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.DeltaSinceColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tablextsActionDefaults.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'xtsActionDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionDefaults.DescriptionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class xtsPartnersDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtsPartnersRow)

        Private columnPartnerType As Global.System.Data.DataColumn
        Private columnRuntimeType As Global.System.Data.DataColumn
        Private columnAllowSQL As Global.System.Data.DataColumn
        Private columnAllowURL As Global.System.Data.DataColumn
        Private columnLoadedFrom As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xtsPartners"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property PartnerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerType
            End Get
        End Property

        Public ReadOnly Property RuntimeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuntimeType
            End Get
        End Property

        Public ReadOnly Property AllowSQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowSQL
            End Get
        End Property

        Public ReadOnly Property AllowURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowURL
            End Get
        End Property

        Public ReadOnly Property LoadedFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadedFrom
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xtsPartnersRow
            Get
                Return CType(Me.Rows(index), xtsPartnersRow)
            End Get
        End Property

        Public Function FindByPartnerType(ByVal PartnerType As String) As xtsPartnersRow
            Return CType(Me.Rows.Find(New Object() {PartnerType}), xtsPartnersRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsPartnersDataTable = CType(MyBase.Clone, xtsPartnersDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsPartnersDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPartnerType = MyBase.Columns("PartnerType")
            Me.columnRuntimeType = MyBase.Columns("RuntimeType")
            Me.columnAllowSQL = MyBase.Columns("AllowSQL")
            Me.columnAllowURL = MyBase.Columns("AllowURL")
            Me.columnLoadedFrom = MyBase.Columns("LoadedFrom")
        End Sub

        Private Sub InitClass()
            Me.columnPartnerType = New Global.System.Data.DataColumn("PartnerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerType)
            Me.columnRuntimeType = New Global.System.Data.DataColumn("RuntimeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuntimeType)
            Me.columnAllowSQL = New Global.System.Data.DataColumn("AllowSQL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowSQL)
            Me.columnAllowURL = New Global.System.Data.DataColumn("AllowURL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowURL)
            Me.columnLoadedFrom = New Global.System.Data.DataColumn("LoadedFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadedFrom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("xtsPartnersKey1", New Global.System.Data.DataColumn() {Me.columnPartnerType}, true))
            Me.columnPartnerType.AllowDBNull = false
            Me.columnPartnerType.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsPartnersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsPartnersRow)
        End Function
    End Class

    Partial Public Class xtsPartnersRow
        Inherits Global.System.Data.DataRow

        Private tablextsPartners As xtsPartnersDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsPartners = CType(Me.Table, xtsPartnersDataTable)
        End Sub

        Public Property PartnerType() As String
            Get
                Return CType(Me(Me.tablextsPartners.PartnerTypeColumn), String)
            End Get
            Set
                Me(Me.tablextsPartners.PartnerTypeColumn) = value
            End Set
        End Property

        Public Property RuntimeType() As String
            Get
                Try
                    Return CType(Me(Me.tablextsPartners.RuntimeTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RuntimeType' in table 'xtsPartners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsPartners.RuntimeTypeColumn) = value
            End Set
        End Property

        Public Property AllowSQL() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsPartners.AllowSQLColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowSQL' in table 'xtsPartners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsPartners.AllowSQLColumn) = value
            End Set
        End Property

        Public Property AllowURL() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablextsPartners.AllowURLColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowURL' in table 'xtsPartners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsPartners.AllowURLColumn) = value
            End Set
        End Property

        Public Property LoadedFrom() As String
            Get
                Try
                    Return CType(Me(Me.tablextsPartners.LoadedFromColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadedFrom' in table 'xtsPartners' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsPartners.LoadedFromColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class xtsActionSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtsActionSummaryRow)

        Private columnTDGroup As Global.System.Data.DataColumn
        Private columnTDActionType As Global.System.Data.DataColumn
        Private columnActionCount As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "xtsActionSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TDGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDGroup
            End Get
        End Property

        Public ReadOnly Property TDActionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDActionType
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As xtsActionSummaryRow
            Get
                Return CType(Me.Rows(index), xtsActionSummaryRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsActionSummaryDataTable = CType(MyBase.Clone, xtsActionSummaryDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsActionSummaryDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTDGroup = MyBase.Columns("TDGroup")
            Me.columnTDActionType = MyBase.Columns("TDActionType")
            Me.columnActionCount = MyBase.Columns("ActionCount")
        End Sub

        Private Sub InitClass()
            Me.columnTDGroup = New Global.System.Data.DataColumn("TDGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDGroup)
            Me.columnTDActionType = New Global.System.Data.DataColumn("TDActionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDActionType)
            Me.columnActionCount = New Global.System.Data.DataColumn("ActionCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionCount)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsActionSummaryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsActionSummaryRow)
        End Function
    End Class

    Partial Public Class xtsActionSummaryRow
        Inherits Global.System.Data.DataRow

        Private tablextsActionSummary As xtsActionSummaryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsActionSummary = CType(Me.Table, xtsActionSummaryDataTable)
        End Sub

        Public Property TDGroup() As String
            Get
                Try
                    Return CType(Me(Me.tablextsActionSummary.TDGroupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDGroup' in table 'xtsActionSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionSummary.TDGroupColumn) = value
            End Set
        End Property

        Public Property TDActionType() As String
            Get
                Try
                    Return CType(Me(Me.tablextsActionSummary.TDActionTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDActionType' in table 'xtsActionSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsActionSummary.TDActionTypeColumn) = value
            End Set
        End Property

    End Class

End Class
