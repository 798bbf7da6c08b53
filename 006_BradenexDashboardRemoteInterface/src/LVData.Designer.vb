Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UCFunction() As UCFunctionDataTable
        Get
            Return Me.tableUCFunction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlertType() As AlertTypeDataTable
        Get
            Return Me.tableAlertType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanyDivisionList() As CompanyDivisionListDataTable
        Get
            Return Me.tableCompanyDivisionList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WBPartList() As WBPartListDataTable
        Get
            Return Me.tableWBPartList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlexKeyItem() As FlexKeyItemDataTable
        Get
            Return Me.tableFlexKeyItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlexKeyInfo() As FlexKeyInfoDataTable
        Get
            Return Me.tableFlexKeyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysCatalog() As SysCatalogDataTable
        Get
            Return Me.tableSysCatalog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UCRoleList() As UCRoleListDataTable
        Get
            Return Me.tableUCRoleList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UCRoleFunctions() As UCRoleFunctionsDataTable
        Get
            Return Me.tableUCRoleFunctions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UCRoleNonFunctions() As UCRoleNonFunctionsDataTable
        Get
            Return Me.tableUCRoleNonFunctions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UCSubRoleList() As UCSubRoleListDataTable
        Get
            Return Me.tableUCSubRoleList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ItemPermits() As ItemPermitsDataTable
        Get
            Return Me.tableItemPermits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnusedSubRoleList() As UnusedSubRoleListDataTable
        Get
            Return Me.tableUnusedSubRoleList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventAgentList() As EventAgentListDataTable
        Get
            Return Me.tableEventAgentList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventSubscriptionList() As EventSubscriptionListDataTable
        Get
            Return Me.tableEventSubscriptionList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartConfig() As PartConfigDataTable
        Get
            Return Me.tablePartConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RuleItemValidationIssue() As RuleItemValidationIssueDataTable
        Get
            Return Me.tableRuleItemValidationIssue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComplianceTypeMap() As ComplianceTypeMapDataTable
        Get
            Return Me.tableComplianceTypeMap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RuleItemValidation() As RuleItemValidationDataTable
        Get
            Return Me.tableRuleItemValidation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SQLCustomizedProcs() As SQLCustomizedProcsDataTable
        Get
            Return Me.tableSQLCustomizedProcs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UIPartItem() As UIPartItemDataTable
        Get
            Return Me.tableUIPartItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RouteListMap() As RouteListMapDataTable
        Get
            Return Me.tableRouteListMap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProgramList() As ProgramListDataTable
        Get
            Return Me.tableProgramList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProgramMap() As ProgramMapDataTable
        Get
            Return Me.tableProgramMap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComplianceMapInfo() As ComplianceMapInfoDataTable
        Get
            Return Me.tableComplianceMapInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UIPart() As UIPartDataTable
        Get
            Return Me.tableUIPart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkflowScriptLib() As WorkflowScriptLibDataTable
        Get
            Return Me.tableWorkflowScriptLib
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkflowScriptEvents() As WorkflowScriptEventsDataTable
        Get
            Return Me.tableWorkflowScriptEvents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CloudStore() As CloudStoreDataTable
        Get
            Return Me.tableCloudStore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AttachmentSummary() As AttachmentSummaryDataTable
        Get
            Return Me.tableAttachmentSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As LVData = CType(MyBase.Clone,LVData)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("UCFunctionMap")) Is Nothing) Then
                MyBase.Tables.Add(New UCFunctionMapDataTable(ds.Tables("UCFunctionMap")))
            End If
            If (Not (ds.Tables("CSIList")) Is Nothing) Then
                MyBase.Tables.Add(New CSIListDataTable(ds.Tables("CSIList")))
            End If
            If (Not (ds.Tables("RegionList")) Is Nothing) Then
                MyBase.Tables.Add(New RegionListDataTable(ds.Tables("RegionList")))
            End If
            If (Not (ds.Tables("CODE_ASOF")) Is Nothing) Then
                MyBase.Tables.Add(New CODE_ASOFDataTable(ds.Tables("CODE_ASOF")))
            End If
            If (Not (ds.Tables("TemplateDefinitions")) Is Nothing) Then
                MyBase.Tables.Add(New TemplateDefinitionsDataTable(ds.Tables("TemplateDefinitions")))
            End If
            If (Not (ds.Tables("DocTypeList")) Is Nothing) Then
                MyBase.Tables.Add(New DocTypeListDataTable(ds.Tables("DocTypeList")))
            End If
            If (Not (ds.Tables("DocTypeSubcodes")) Is Nothing) Then
                MyBase.Tables.Add(New DocTypeSubcodesDataTable(ds.Tables("DocTypeSubcodes")))
            End If
            If (Not (ds.Tables("CodeList")) Is Nothing) Then
                MyBase.Tables.Add(New CodeListDataTable(ds.Tables("CodeList")))
            End If
            If (Not (ds.Tables("CodeSet")) Is Nothing) Then
                MyBase.Tables.Add(New CodeSetDataTable(ds.Tables("CodeSet")))
            End If
            If (Not (ds.Tables("AuditData")) Is Nothing) Then
                MyBase.Tables.Add(New AuditDataDataTable(ds.Tables("AuditData")))
            End If
            If (Not (ds.Tables("CurrentUser")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserDataTable(ds.Tables("CurrentUser")))
            End If
            If (Not (ds.Tables("RuleList")) Is Nothing) Then
                MyBase.Tables.Add(New RuleListDataTable(ds.Tables("RuleList")))
            End If
            If (Not (ds.Tables("RuleItems")) Is Nothing) Then
                MyBase.Tables.Add(New RuleItemsDataTable(ds.Tables("RuleItems")))
            End If
            If (Not (ds.Tables("ComplianceTypeList")) Is Nothing) Then
                MyBase.Tables.Add(New ComplianceTypeListDataTable(ds.Tables("ComplianceTypeList")))
            End If
            If (Not (ds.Tables("RouteListMaster")) Is Nothing) Then
                MyBase.Tables.Add(New RouteListMasterDataTable(ds.Tables("RouteListMaster")))
            End If
            If (Not (ds.Tables("RouteListDetail")) Is Nothing) Then
                MyBase.Tables.Add(New RouteListDetailDataTable(ds.Tables("RouteListDetail")))
            End If
            If (Not (ds.Tables("RouteRuleList")) Is Nothing) Then
                MyBase.Tables.Add(New RouteRuleListDataTable(ds.Tables("RouteRuleList")))
            End If
            If (Not (ds.Tables("TemplateList")) Is Nothing) Then
                MyBase.Tables.Add(New TemplateListDataTable(ds.Tables("TemplateList")))
            End If
            If (Not (ds.Tables("RouteStatusList")) Is Nothing) Then
                MyBase.Tables.Add(New RouteStatusListDataTable(ds.Tables("RouteStatusList")))
            End If
            If (Not (ds.Tables("DocReferenceList")) Is Nothing) Then
                MyBase.Tables.Add(New DocReferenceListDataTable(ds.Tables("DocReferenceList")))
            End If
            If (Not (ds.Tables("UniReferenceList")) Is Nothing) Then
                MyBase.Tables.Add(New UniReferenceListDataTable(ds.Tables("UniReferenceList")))
            End If
            If (Not (ds.Tables("DocDateTypeList")) Is Nothing) Then
                MyBase.Tables.Add(New DocDateTypeListDataTable(ds.Tables("DocDateTypeList")))
            End If
            If (Not (ds.Tables("UsePhone")) Is Nothing) Then
                MyBase.Tables.Add(New UsePhoneDataTable(ds.Tables("UsePhone")))
            End If
            If (Not (ds.Tables("PriorityList")) Is Nothing) Then
                MyBase.Tables.Add(New PriorityListDataTable(ds.Tables("PriorityList")))
            End If
            If (Not (ds.Tables("PayControlList")) Is Nothing) Then
                MyBase.Tables.Add(New PayControlListDataTable(ds.Tables("PayControlList")))
            End If
            If (Not (ds.Tables("UCModuleList")) Is Nothing) Then
                MyBase.Tables.Add(New UCModuleListDataTable(ds.Tables("UCModuleList")))
            End If
            If (Not (ds.Tables("UCFunction")) Is Nothing) Then
                MyBase.Tables.Add(New UCFunctionDataTable(ds.Tables("UCFunction")))
            End If
            If (Not (ds.Tables("AlertType")) Is Nothing) Then
                MyBase.Tables.Add(New AlertTypeDataTable(ds.Tables("AlertType")))
            End If
            If (Not (ds.Tables("CompanyDivisionList")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDivisionListDataTable(ds.Tables("CompanyDivisionList")))
            End If
            If (Not (ds.Tables("WBPartList")) Is Nothing) Then
                MyBase.Tables.Add(New WBPartListDataTable(ds.Tables("WBPartList")))
            End If
            If (Not (ds.Tables("FlexKeyItem")) Is Nothing) Then
                MyBase.Tables.Add(New FlexKeyItemDataTable(ds.Tables("FlexKeyItem")))
            End If
            If (Not (ds.Tables("FlexKeyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FlexKeyInfoDataTable(ds.Tables("FlexKeyInfo")))
            End If
            If (Not (ds.Tables("SysCatalog")) Is Nothing) Then
                MyBase.Tables.Add(New SysCatalogDataTable(ds.Tables("SysCatalog")))
            End If
            If (Not (ds.Tables("UCRoleList")) Is Nothing) Then
                MyBase.Tables.Add(New UCRoleListDataTable(ds.Tables("UCRoleList")))
            End If
            If (Not (ds.Tables("UCRoleFunctions")) Is Nothing) Then
                MyBase.Tables.Add(New UCRoleFunctionsDataTable(ds.Tables("UCRoleFunctions")))
            End If
            If (Not (ds.Tables("UCRoleNonFunctions")) Is Nothing) Then
                MyBase.Tables.Add(New UCRoleNonFunctionsDataTable(ds.Tables("UCRoleNonFunctions")))
            End If
            If (Not (ds.Tables("UCSubRoleList")) Is Nothing) Then
                MyBase.Tables.Add(New UCSubRoleListDataTable(ds.Tables("UCSubRoleList")))
            End If
            If (Not (ds.Tables("ItemPermits")) Is Nothing) Then
                MyBase.Tables.Add(New ItemPermitsDataTable(ds.Tables("ItemPermits")))
            End If
            If (Not (ds.Tables("UnusedSubRoleList")) Is Nothing) Then
                MyBase.Tables.Add(New UnusedSubRoleListDataTable(ds.Tables("UnusedSubRoleList")))
            End If
            If (Not (ds.Tables("EventAgentList")) Is Nothing) Then
                MyBase.Tables.Add(New EventAgentListDataTable(ds.Tables("EventAgentList")))
            End If
            If (Not (ds.Tables("EventSubscriptionList")) Is Nothing) Then
                MyBase.Tables.Add(New EventSubscriptionListDataTable(ds.Tables("EventSubscriptionList")))
            End If
            If (Not (ds.Tables("PartConfig")) Is Nothing) Then
                MyBase.Tables.Add(New PartConfigDataTable(ds.Tables("PartConfig")))
            End If
            If (Not (ds.Tables("RuleItemValidationIssue")) Is Nothing) Then
                MyBase.Tables.Add(New RuleItemValidationIssueDataTable(ds.Tables("RuleItemValidationIssue")))
            End If
            If (Not (ds.Tables("ComplianceTypeMap")) Is Nothing) Then
                MyBase.Tables.Add(New ComplianceTypeMapDataTable(ds.Tables("ComplianceTypeMap")))
            End If
            If (Not (ds.Tables("RuleItemValidation")) Is Nothing) Then
                MyBase.Tables.Add(New RuleItemValidationDataTable(ds.Tables("RuleItemValidation")))
            End If
            If (Not (ds.Tables("SQLCustomizedProcs")) Is Nothing) Then
                MyBase.Tables.Add(New SQLCustomizedProcsDataTable(ds.Tables("SQLCustomizedProcs")))
            End If
            If (Not (ds.Tables("UIPartItem")) Is Nothing) Then
                MyBase.Tables.Add(New UIPartItemDataTable(ds.Tables("UIPartItem")))
            End If
            If (Not (ds.Tables("RouteListMap")) Is Nothing) Then
                MyBase.Tables.Add(New RouteListMapDataTable(ds.Tables("RouteListMap")))
            End If
            If (Not (ds.Tables("ProgramList")) Is Nothing) Then
                MyBase.Tables.Add(New ProgramListDataTable(ds.Tables("ProgramList")))
            End If
            If (Not (ds.Tables("ProgramMap")) Is Nothing) Then
                MyBase.Tables.Add(New ProgramMapDataTable(ds.Tables("ProgramMap")))
            End If
            If (Not (ds.Tables("ComplianceMapInfo")) Is Nothing) Then
                MyBase.Tables.Add(New ComplianceMapInfoDataTable(ds.Tables("ComplianceMapInfo")))
            End If
            If (Not (ds.Tables("UIPart")) Is Nothing) Then
                MyBase.Tables.Add(New UIPartDataTable(ds.Tables("UIPart")))
            End If
            If (Not (ds.Tables("WorkflowScriptLib")) Is Nothing) Then
                MyBase.Tables.Add(New WorkflowScriptLibDataTable(ds.Tables("WorkflowScriptLib")))
            End If
            If (Not (ds.Tables("WorkflowScriptEvents")) Is Nothing) Then
                MyBase.Tables.Add(New WorkflowScriptEventsDataTable(ds.Tables("WorkflowScriptEvents")))
            End If
            If (Not (ds.Tables("CloudStore")) Is Nothing) Then
                MyBase.Tables.Add(New CloudStoreDataTable(ds.Tables("CloudStore")))
            End If
            If (Not (ds.Tables("AttachmentSummary")) Is Nothing) Then
                MyBase.Tables.Add(New AttachmentSummaryDataTable(ds.Tables("AttachmentSummary")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
