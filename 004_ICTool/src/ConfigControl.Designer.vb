Partial Public Class ConfigControl
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("xtsConfig")) Is Nothing) Then
                MyBase.Tables.Add(New xtsConfigDataTable(ds.Tables("xtsConfig")))
            End If
            If (Not (ds.Tables("xtsAction")) Is Nothing) Then
                MyBase.Tables.Add(New xtsActionDataTable(ds.Tables("xtsAction")))
            End If
            If (Not (ds.Tables("xtsKeyMap")) Is Nothing) Then
                MyBase.Tables.Add(New xtsKeyMapDataTable(ds.Tables("xtsKeyMap")))
            End If
            If (Not (ds.Tables("xsfCloudStore")) Is Nothing) Then
                MyBase.Tables.Add(New xsfCloudStoreDataTable(ds.Tables("xsfCloudStore")))
            End If
            If (Not (ds.Tables("RSFolder")) Is Nothing) Then
                MyBase.Tables.Add(New RSFolderDataTable(ds.Tables("RSFolder")))
            End If
            If (Not (ds.Tables("FileCleanup")) Is Nothing) Then
                MyBase.Tables.Add(New FileCleanupDataTable(ds.Tables("FileCleanup")))
            End If
            If (Not (ds.Tables("FileCleanupGroup")) Is Nothing) Then
                MyBase.Tables.Add(New FileCleanupGroupDataTable(ds.Tables("FileCleanupGroup")))
            End If
            If (Not (ds.Tables("IISMapping")) Is Nothing) Then
                MyBase.Tables.Add(New IISMappingDataTable(ds.Tables("IISMapping")))
            End If
            If (Not (ds.Tables("SQLJob")) Is Nothing) Then
                MyBase.Tables.Add(New SQLJobDataTable(ds.Tables("SQLJob")))
            End If
            If (Not (ds.Tables("UCRole")) Is Nothing) Then
                MyBase.Tables.Add(New UCRoleDataTable(ds.Tables("UCRole")))
            End If
            If (Not (ds.Tables("RSFolderPermit")) Is Nothing) Then
                MyBase.Tables.Add(New RSFolderPermitDataTable(ds.Tables("RSFolderPermit")))
            End If
            If (Not (ds.Tables("SQLFullTextIndex")) Is Nothing) Then
                MyBase.Tables.Add(New SQLFullTextIndexDataTable(ds.Tables("SQLFullTextIndex")))
            End If
            If (Not (ds.Tables("CSTList")) Is Nothing) Then
                MyBase.Tables.Add(New CSTListDataTable(ds.Tables("CSTList")))
            End If
            If (Not (ds.Tables("BFACFGItem")) Is Nothing) Then
                MyBase.Tables.Add(New BFACFGItemDataTable(ds.Tables("BFACFGItem")))
            End If
            If (Not (ds.Tables("UserValues")) Is Nothing) Then
                MyBase.Tables.Add(New UserValuesDataTable(ds.Tables("UserValues")))
            End If
            If (Not (ds.Tables("BFACFGVersion")) Is Nothing) Then
                MyBase.Tables.Add(New BFACFGVersionDataTable(ds.Tables("BFACFGVersion")))
            End If
            If (Not (ds.Tables("TemplateList")) Is Nothing) Then
                MyBase.Tables.Add(New TemplateListDataTable(ds.Tables("TemplateList")))
            End If
            If (Not (ds.Tables("xsfDocTemplate")) Is Nothing) Then
                MyBase.Tables.Add(New xsfDocTemplateDataTable(ds.Tables("xsfDocTemplate")))
            End If
            If (Not (ds.Tables("BrowserAgentTag")) Is Nothing) Then
                MyBase.Tables.Add(New BrowserAgentTagDataTable(ds.Tables("BrowserAgentTag")))
            End If
            If (Not (ds.Tables("FarmPoint")) Is Nothing) Then
                MyBase.Tables.Add(New FarmPointDataTable(ds.Tables("FarmPoint")))
            End If
            If (Not (ds.Tables("FarmPointNodeStates")) Is Nothing) Then
                MyBase.Tables.Add(New FarmPointNodeStatesDataTable(ds.Tables("FarmPointNodeStates")))
            End If
            If (Not (ds.Tables("FarmPointNodeTypes")) Is Nothing) Then
                MyBase.Tables.Add(New FarmPointNodeTypesDataTable(ds.Tables("FarmPointNodeTypes")))
            End If
            If (Not (ds.Tables("FarmPointCacheSec")) Is Nothing) Then
                MyBase.Tables.Add(New FarmPointCacheSecDataTable(ds.Tables("FarmPointCacheSec")))
            End If
            If (Not (ds.Tables("xsfArchiveDB")) Is Nothing) Then
                MyBase.Tables.Add(New xsfArchiveDBDataTable(ds.Tables("xsfArchiveDB")))
            End If
            If (Not (ds.Tables("AgentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New AgentInfoDataTable(ds.Tables("AgentInfo")))
            End If
            If (Not (ds.Tables("POPSSLModes")) Is Nothing) Then
                MyBase.Tables.Add(New POPSSLModesDataTable(ds.Tables("POPSSLModes")))
            End If
            If (Not (ds.Tables("ManifestIDList")) Is Nothing) Then
                MyBase.Tables.Add(New ManifestIDListDataTable(ds.Tables("ManifestIDList")))
            End If
            If (Not (ds.Tables("xtsDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New xtsDefaultsDataTable(ds.Tables("xtsDefaults")))
            End If
            If (Not (ds.Tables("IconSizeChoices")) Is Nothing) Then
                MyBase.Tables.Add(New IconSizeChoicesDataTable(ds.Tables("IconSizeChoices")))
            End If
            If (Not (ds.Tables("xtsActionDefaults")) Is Nothing) Then
                MyBase.Tables.Add(New xtsActionDefaultsDataTable(ds.Tables("xtsActionDefaults")))
            End If
            If (Not (ds.Tables("xtsPartners")) Is Nothing) Then
                MyBase.Tables.Add(New xtsPartnersDataTable(ds.Tables("xtsPartners")))
            End If
            If (Not (ds.Tables("xtsActionSummary")) Is Nothing) Then
                MyBase.Tables.Add(New xtsActionSummaryDataTable(ds.Tables("xtsActionSummary")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablextsConfig = CType(MyBase.Tables("xtsConfig"),xtsConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextsConfig) Is Nothing) Then
                Me.tablextsConfig.InitVars
            End If
        End If
        Me.tablextsAction = CType(MyBase.Tables("xtsAction"),xtsActionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextsAction) Is Nothing) Then
                Me.tablextsAction.InitVars
            End If
        End If
        Me.tablextsKeyMap = CType(MyBase.Tables("xtsKeyMap"),xtsKeyMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextsKeyMap) Is Nothing) Then
                Me.tablextsKeyMap.InitVars
            End If
        End If
        Me.tablexsfCloudStore = CType(MyBase.Tables("xsfCloudStore"),xsfCloudStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tablexsfCloudStore) Is Nothing) Then
                Me.tablexsfCloudStore.InitVars
            End If
        End If
        Me.tableRSFolder = CType(MyBase.Tables("RSFolder"),RSFolderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRSFolder) Is Nothing) Then
                Me.tableRSFolder.InitVars
            End If
        End If
        Me.tableFileCleanup = CType(MyBase.Tables("FileCleanup"),FileCleanupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileCleanup) Is Nothing) Then
                Me.tableFileCleanup.InitVars
            End If
        End If
        Me.tableFileCleanupGroup = CType(MyBase.Tables("FileCleanupGroup"),FileCleanupGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileCleanupGroup) Is Nothing) Then
                Me.tableFileCleanupGroup.InitVars
            End If
        End If
        Me.tableIISMapping = CType(MyBase.Tables("IISMapping"),IISMappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIISMapping) Is Nothing) Then
                Me.tableIISMapping.InitVars
            End If
        End If
        Me.tableSQLJob = CType(MyBase.Tables("SQLJob"),SQLJobDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSQLJob) Is Nothing) Then
                Me.tableSQLJob.InitVars
            End If
        End If
        Me.tableUCRole = CType(MyBase.Tables("UCRole"),UCRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCRole) Is Nothing) Then
                Me.tableUCRole.InitVars
            End If
        End If
        Me.tableRSFolderPermit = CType(MyBase.Tables("RSFolderPermit"),RSFolderPermitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRSFolderPermit) Is Nothing) Then
                Me.tableRSFolderPermit.InitVars
            End If
        End If
        Me.tableSQLFullTextIndex = CType(MyBase.Tables("SQLFullTextIndex"),SQLFullTextIndexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSQLFullTextIndex) Is Nothing) Then
                Me.tableSQLFullTextIndex.InitVars
            End If
        End If
        Me.tableCSTList = CType(MyBase.Tables("CSTList"),CSTListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCSTList) Is Nothing) Then
                Me.tableCSTList.InitVars
            End If
        End If
        Me.tableBFACFGItem = CType(MyBase.Tables("BFACFGItem"),BFACFGItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBFACFGItem) Is Nothing) Then
                Me.tableBFACFGItem.InitVars
            End If
        End If
        Me.tableUserValues = CType(MyBase.Tables("UserValues"),UserValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserValues) Is Nothing) Then
                Me.tableUserValues.InitVars
            End If
        End If
        Me.tableBFACFGVersion = CType(MyBase.Tables("BFACFGVersion"),BFACFGVersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBFACFGVersion) Is Nothing) Then
                Me.tableBFACFGVersion.InitVars
            End If
        End If
        Me.tableTemplateList = CType(MyBase.Tables("TemplateList"),TemplateListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemplateList) Is Nothing) Then
                Me.tableTemplateList.InitVars
            End If
        End If
        Me.tablexsfDocTemplate = CType(MyBase.Tables("xsfDocTemplate"),xsfDocTemplateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablexsfDocTemplate) Is Nothing) Then
                Me.tablexsfDocTemplate.InitVars
            End If
        End If
        Me.tableBrowserAgentTag = CType(MyBase.Tables("BrowserAgentTag"),BrowserAgentTagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrowserAgentTag) Is Nothing) Then
                Me.tableBrowserAgentTag.InitVars
            End If
        End If
        Me.tableFarmPoint = CType(MyBase.Tables("FarmPoint"),FarmPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFarmPoint) Is Nothing) Then
                Me.tableFarmPoint.InitVars
            End If
        End If
        Me.tableFarmPointNodeStates = CType(MyBase.Tables("FarmPointNodeStates"),FarmPointNodeStatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFarmPointNodeStates) Is Nothing) Then
                Me.tableFarmPointNodeStates.InitVars
            End If
        End If
        Me.tableFarmPointNodeTypes = CType(MyBase.Tables("FarmPointNodeTypes"),FarmPointNodeTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFarmPointNodeTypes) Is Nothing) Then
                Me.tableFarmPointNodeTypes.InitVars
            End If
        End If
        Me.tableFarmPointCacheSec = CType(MyBase.Tables("FarmPointCacheSec"),FarmPointCacheSecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFarmPointCacheSec) Is Nothing) Then
                Me.tableFarmPointCacheSec.InitVars
            End If
        End If
        Me.tablexsfArchiveDB = CType(MyBase.Tables("xsfArchiveDB"),xsfArchiveDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablexsfArchiveDB) Is Nothing) Then
                Me.tablexsfArchiveDB.InitVars
            End If
        End If
        Me.tableAgentInfo = CType(MyBase.Tables("AgentInfo"),AgentInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentInfo) Is Nothing) Then
                Me.tableAgentInfo.InitVars
            End If
        End If
        Me.tablePOPSSLModes = CType(MyBase.Tables("POPSSLModes"),POPSSLModesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOPSSLModes) Is Nothing) Then
                Me.tablePOPSSLModes.InitVars
            End If
        End If
        Me.tableManifestIDList = CType(MyBase.Tables("ManifestIDList"),ManifestIDListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManifestIDList) Is Nothing) Then
                Me.tableManifestIDList.InitVars
            End If
        End If
        Me.tablextsDefaults = CType(MyBase.Tables("xtsDefaults"),xtsDefaultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextsDefaults) Is Nothing) Then
                Me.tablextsDefaults.InitVars
            End If
        End If
        Me.tableIconSizeChoices = CType(MyBase.Tables("IconSizeChoices"),IconSizeChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIconSizeChoices) Is Nothing) Then
                Me.tableIconSizeChoices.InitVars
            End If
        End If
        Me.tablextsActionDefaults = CType(MyBase.Tables("xtsActionDefaults"),xtsActionDefaultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextsActionDefaults) Is Nothing) Then
                Me.tablextsActionDefaults.InitVars
            End If
        End If
        Me.tablextsPartners = CType(MyBase.Tables("xtsPartners"),xtsPartnersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextsPartners) Is Nothing) Then
                Me.tablextsPartners.InitVars
            End If
        End If
        Me.tablextsActionSummary = CType(MyBase.Tables("xtsActionSummary"),xtsActionSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextsActionSummary) Is Nothing) Then
                Me.tablextsActionSummary.InitVars
            End If
        End If
        Me.relationFileCleanupList = Me.Relations("FileCleanupList")
        Me.relationRSFolderPermitList = Me.Relations("RSFolderPermitList")
        Me.relationFK_BFACFGVersion_BFACFGItem = Me.Relations("FK_BFACFGVersion_BFACFGItem")
        Me.relationFK_BFACFGItem_UserValues = Me.Relations("FK_BFACFGItem_UserValues")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ConfigControl"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ConfigControl.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablextsConfig = New xtsConfigDataTable()
        MyBase.Tables.Add(Me.tablextsConfig)
        Me.tablextsAction = New xtsActionDataTable()
        MyBase.Tables.Add(Me.tablextsAction)
        Me.tablextsKeyMap = New xtsKeyMapDataTable()
        MyBase.Tables.Add(Me.tablextsKeyMap)
        Me.tablexsfCloudStore = New xsfCloudStoreDataTable()
        MyBase.Tables.Add(Me.tablexsfCloudStore)
        Me.tableRSFolder = New RSFolderDataTable()
        MyBase.Tables.Add(Me.tableRSFolder)
        Me.tableFileCleanup = New FileCleanupDataTable()
        MyBase.Tables.Add(Me.tableFileCleanup)
        Me.tableFileCleanupGroup = New FileCleanupGroupDataTable()
        MyBase.Tables.Add(Me.tableFileCleanupGroup)
        Me.tableIISMapping = New IISMappingDataTable()
        MyBase.Tables.Add(Me.tableIISMapping)
        Me.tableSQLJob = New SQLJobDataTable()
        MyBase.Tables.Add(Me.tableSQLJob)
        Me.tableUCRole = New UCRoleDataTable()
        MyBase.Tables.Add(Me.tableUCRole)
        Me.tableRSFolderPermit = New RSFolderPermitDataTable()
        MyBase.Tables.Add(Me.tableRSFolderPermit)
        Me.tableSQLFullTextIndex = New SQLFullTextIndexDataTable()
        MyBase.Tables.Add(Me.tableSQLFullTextIndex)
        Me.tableCSTList = New CSTListDataTable()
        MyBase.Tables.Add(Me.tableCSTList)
        Me.tableBFACFGItem = New BFACFGItemDataTable()
        MyBase.Tables.Add(Me.tableBFACFGItem)
        Me.tableUserValues = New UserValuesDataTable()
        MyBase.Tables.Add(Me.tableUserValues)
        Me.tableBFACFGVersion = New BFACFGVersionDataTable()
        MyBase.Tables.Add(Me.tableBFACFGVersion)
        Me.tableTemplateList = New TemplateListDataTable()
        MyBase.Tables.Add(Me.tableTemplateList)
        Me.tablexsfDocTemplate = New xsfDocTemplateDataTable()
        MyBase.Tables.Add(Me.tablexsfDocTemplate)
        Me.tableBrowserAgentTag = New BrowserAgentTagDataTable()
        MyBase.Tables.Add(Me.tableBrowserAgentTag)
        Me.tableFarmPoint = New FarmPointDataTable()
        MyBase.Tables.Add(Me.tableFarmPoint)
        Me.tableFarmPointNodeStates = New FarmPointNodeStatesDataTable()
        MyBase.Tables.Add(Me.tableFarmPointNodeStates)
        Me.tableFarmPointNodeTypes = New FarmPointNodeTypesDataTable()
        MyBase.Tables.Add(Me.tableFarmPointNodeTypes)
        Me.tableFarmPointCacheSec = New FarmPointCacheSecDataTable()
        MyBase.Tables.Add(Me.tableFarmPointCacheSec)
        Me.tablexsfArchiveDB = New xsfArchiveDBDataTable()
        MyBase.Tables.Add(Me.tablexsfArchiveDB)
        Me.tableAgentInfo = New AgentInfoDataTable()
        MyBase.Tables.Add(Me.tableAgentInfo)
        Me.tablePOPSSLModes = New POPSSLModesDataTable()
        MyBase.Tables.Add(Me.tablePOPSSLModes)
        Me.tableManifestIDList = New ManifestIDListDataTable()
        MyBase.Tables.Add(Me.tableManifestIDList)
        Me.tablextsDefaults = New xtsDefaultsDataTable()
        MyBase.Tables.Add(Me.tablextsDefaults)
        Me.tableIconSizeChoices = New IconSizeChoicesDataTable()
        MyBase.Tables.Add(Me.tableIconSizeChoices)
        Me.tablextsActionDefaults = New xtsActionDefaultsDataTable()
        MyBase.Tables.Add(Me.tablextsActionDefaults)
        Me.tablextsPartners = New xtsPartnersDataTable()
        MyBase.Tables.Add(Me.tablextsPartners)
        Me.tablextsActionSummary = New xtsActionSummaryDataTable()
        MyBase.Tables.Add(Me.tablextsActionSummary)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FileCleanupList", New Global.System.Data.DataColumn() {Me.tableFileCleanupGroup.GroupIDColumn}, New Global.System.Data.DataColumn() {Me.tableFileCleanup.GroupIDColumn})
        Me.tableFileCleanup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RSFolderPermitList", New Global.System.Data.DataColumn() {Me.tableRSFolder.TargetColumn}, New Global.System.Data.DataColumn() {Me.tableRSFolderPermit.TargetColumn})
        Me.tableRSFolderPermit.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_BFACFGVersion_BFACFGItem", New Global.System.Data.DataColumn() {Me.tableBFACFGVersion.CfgVersionColumn}, New Global.System.Data.DataColumn() {Me.tableBFACFGItem.CfgVersionColumn})
        Me.tableBFACFGItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_BFACFGItem_UserValues", New Global.System.Data.DataColumn() {Me.tableBFACFGItem.CfgItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserValues.CfgItemKeyColumn})
        Me.tableUserValues.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFileCleanupList = New Global.System.Data.DataRelation("FileCleanupList", New Global.System.Data.DataColumn() {Me.tableFileCleanupGroup.GroupIDColumn}, New Global.System.Data.DataColumn() {Me.tableFileCleanup.GroupIDColumn}, false)
        Me.Relations.Add(Me.relationFileCleanupList)
        Me.relationRSFolderPermitList = New Global.System.Data.DataRelation("RSFolderPermitList", New Global.System.Data.DataColumn() {Me.tableRSFolder.TargetColumn}, New Global.System.Data.DataColumn() {Me.tableRSFolderPermit.TargetColumn}, false)
        Me.Relations.Add(Me.relationRSFolderPermitList)
        Me.relationFK_BFACFGVersion_BFACFGItem = New Global.System.Data.DataRelation("FK_BFACFGVersion_BFACFGItem", New Global.System.Data.DataColumn() {Me.tableBFACFGVersion.CfgVersionColumn}, New Global.System.Data.DataColumn() {Me.tableBFACFGItem.CfgVersionColumn}, false)
        Me.Relations.Add(Me.relationFK_BFACFGVersion_BFACFGItem)
        Me.relationFK_BFACFGItem_UserValues = New Global.System.Data.DataRelation("FK_BFACFGItem_UserValues", New Global.System.Data.DataColumn() {Me.tableBFACFGItem.CfgItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserValues.CfgItemKeyColumn}, false)
        Me.Relations.Add(Me.relationFK_BFACFGItem_UserValues)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializextsConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializextsAction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializextsKeyMap() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializexsfCloudStore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRSFolder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFileCleanup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFileCleanupGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeIISMapping() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSQLJob() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUCRole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRSFolderPermit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSQLFullTextIndex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCSTList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBFACFGItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUserValues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBFACFGVersion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTemplateList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializexsfDocTemplate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBrowserAgentTag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFarmPoint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFarmPointNodeStates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFarmPointNodeTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFarmPointCacheSec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializexsfArchiveDB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAgentInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePOPSSLModes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeManifestIDList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializextsDefaults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeIconSizeChoices() As Boolean
        Return false
    End Function
    
End Class
