' Defines LVData, a typed DataSet that exposes a fixed set of named tables, each as its own typed
' table class, and can be rebuilt from .NET serialization data. The public constructor starts with
' an empty DataSet and wraps InitClass in BeginInit/EndInit, and the protected constructor
' restores an instance from SerializationInfo, either in binary form or from an embedded XML
' schema string. Both constructors attach the same SchemaChanged handler to the Tables and
' Relations collections. Each read-only property returns its table's backing field directly, so
' callers get the same table object the DataSet holds.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization


<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("LVData"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Partial Public Class LVData
    Inherits DataSet
    
    ''' <summary>
    ''' Starts as IncludeSchema; it is not read or assigned anywhere in the code below.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Default constructor for a new, empty instance. The order of steps matters: InitClass runs
    ''' between BeginInit and EndInit, the SchemaChanged handler is attached before EndInit, and
    ''' InitExpressions runs last, once initialization has been closed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit puts the DataSet into its initializing state (ISupportInitialize), so the
        ' setup InitClass does is completed as one unit when EndInit is called.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, so a table or relation being added or
        ' removed reaches the same SchemaChanged method.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit comes after the handlers are attached, so any collection changes it completes
        ' still reach SchemaChanged.
        Me.EndInit
        ' InitExpressions runs only after EndInit, once initialization has finished.
        Me.InitExpressions
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor used by the .NET serialization runtime. It takes one of two
    ''' paths depending on whether the data was serialized in binary form or as XML, and in the XML
    ''' path it also branches on whether a full schema was stored.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the DataSet base constructor not to build the schema from the
        ' serialization data itself, so this class controls how its typed tables are created.
        MyBase.New(info, context, false)
        ' IsBinarySerialized is true when the DataSet was serialized with the binary remoting
        ' format. In that case the tables are restored through the binary path, so here only the
        ' fields and handlers are set up.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' The false argument is passed through to InitVars. In this branch the tables come
            ' from the binary data and are not created here.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' With ExcludeSchema, InitExpressions runs and the constructor returns early. With
            ' IncludeSchema, the binary branch adds no further steps and the constructor ends
            ' after the handlers above.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
                Return
            End If
        Else
            ' In the XML path the schema travels as a string stored under the "XmlSchema" key, and
            ' it is parsed in one of the two ways below.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
            ' IncludeSchema means the stored schema describes the full set of tables, so each
            ' known table is wrapped in its typed class instead of being read straight into this
            ' instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                ' The schema is first read into a separate plain DataSet, which is used only to
                ' look up each table by name and as the source for the copy and Merge below.
                Dim ds As DataSet = New DataSet
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each known table name is checked in turn, and only tables present in the parsed
                ' schema are wrapped and added. For example, if the schema holds only "CSIList"
                ' and "RegionList", just those two typed tables are added and every other check is
                ' skipped. Adding a new table to the DataSet means adding another check like
                ' these, with the exact table name string.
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
                ' The DataSet-level settings are copied from the parsed schema before Merge, so
                ' names, namespace, locale and comparison rules match what was serialized.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                ' CaseSensitive affects string comparisons in the DataSet, so it is copied before
                ' any data arrives.
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is taken from the serialized DataSet, so constraint checking
                ' during later loading behaves as it did when the data was saved.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add brings in any
                ' remaining schema elements of the parsed DataSet, such as relations and columns,
                ' that the typed tables added above do not already have.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars is called after the tables have been added and merged.
                Me.InitVars
            Else
                ' Any mode other than IncludeSchema reads the schema string straight into this
                ' instance and skips the typed wrapping, then runs InitExpressions.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                Me.InitExpressions
            End If
            ' GetSerializationData loads the row data from the serialization info after the schema
            ' is in place on either branch, so the rows go into tables that already exist.
            Me.GetSerializationData(info, context)
            ' The handlers are attached only after the tables and data are loaded, so none of the
            ' table additions or the Merge above trigger SchemaChanged. Moving these lines earlier
            ' would make SchemaChanged run during deserialization.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End If
    End Sub
    
    ''' <summary>
    ''' Each table property follows the same pattern. Browsable(false) hides it from property grids,
    ''' and DesignerSerializationVisibility.Content makes designer serialization write the table's
    ''' contents rather than assigning the property, which has no setter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UCFunctionMap() As UCFunctionMapDataTable
        Get
            ' The getter returns the field as it stands, with no lookup by name and no lazy
            ' creation, so the result is whatever the field holds at that moment.
            Return Me.tableUCFunctionMap
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CSIList() As CSIListDataTable
        Get
            ' Returns the same object on every call. Changes made through it change this DataSet's
            ' table directly.
            Return Me.tableCSIList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RegionList() As RegionListDataTable
        Get
            ' The stored table name "RegionList" in the deserialization checks matches this
            ' property, and the field is returned unchanged.
            Return Me.tableRegionList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CODE_ASOF() As CODE_ASOFDataTable
        Get
            ' The name CODE_ASOF is used as it stands, for the property, its table class and the
            ' table name string in the deserialization checks.
            Return Me.tableCODE_ASOF
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TemplateDefinitions() As TemplateDefinitionsDataTable
        Get
            ' Pairs with the "TemplateDefinitions" check in the deserialization constructor and
            ' returns the field with no further work.
            Return Me.tableTemplateDefinitions
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocTypeList() As DocTypeListDataTable
        Get
            ' Returns the backing field. Because the property is read-only, callers cannot swap
            ' the table for a different instance.
            Return Me.tableDocTypeList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocTypeSubcodes() As DocTypeSubcodesDataTable
        Get
            ' Matches the "DocTypeSubcodes" table name, and the field is returned as is.
            Return Me.tableDocTypeSubcodes
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodeList() As CodeListDataTable
        Get
            ' The getter does nothing but read the field, so calling it repeatedly costs nothing
            ' extra.
            Return Me.tableCodeList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodeSet() As CodeSetDataTable
        Get
            ' Pairs with the "CodeSet" table name in the deserialization checks.
            Return Me.tableCodeSet
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AuditData() As AuditDataDataTable
        Get
            ' The typed class name is the table name "AuditData" followed by "DataTable", which
            ' gives the doubled "AuditDataDataTable".
            Return Me.tableAuditData
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurrentUser() As CurrentUserDataTable
        Get
            ' Returns the "CurrentUser" table object directly. No copy is made.
            Return Me.tableCurrentUser
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RuleList() As RuleListDataTable
        Get
            ' Matches the "RuleList" check in the deserialization constructor.
            Return Me.tableRuleList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RuleItems() As RuleItemsDataTable
        Get
            ' Returns the field for the "RuleItems" table as it stands.
            Return Me.tableRuleItems
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComplianceTypeList() As ComplianceTypeListDataTable
        Get
            ' Pairs with the "ComplianceTypeList" table name used during XML deserialization.
            Return Me.tableComplianceTypeList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RouteListMaster() As RouteListMasterDataTable
        Get
            ' Matches the "RouteListMaster" table name, and the field is returned directly.
            Return Me.tableRouteListMaster
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RouteListDetail() As RouteListDetailDataTable
        Get
            ' Matches the "RouteListDetail" table name. This getter does not check or enforce any
            ' link between the two route tables.
            Return Me.tableRouteListDetail
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RouteRuleList() As RouteRuleListDataTable
        Get
            ' Returns the field for the "RouteRuleList" table.
            Return Me.tableRouteRuleList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TemplateList() As TemplateListDataTable
        Get
            ' Pairs with the "TemplateList" check, and the same instance is returned on every
            ' call.
            Return Me.tableTemplateList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RouteStatusList() As RouteStatusListDataTable
        Get
            ' Returns the "RouteStatusList" table field without any lookup.
            Return Me.tableRouteStatusList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocReferenceList() As DocReferenceListDataTable
        Get
            ' Matches the "DocReferenceList" table name in the deserialization checks.
            Return Me.tableDocReferenceList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UniReferenceList() As UniReferenceListDataTable
        Get
            ' Returns the field for "UniReferenceList" as it stands.
            Return Me.tableUniReferenceList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocDateTypeList() As DocDateTypeListDataTable
        Get
            ' Pairs with the "DocDateTypeList" check during XML deserialization.
            Return Me.tableDocDateTypeList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UsePhone() As UsePhoneDataTable
        Get
            ' Returns the "UsePhone" table field directly.
            Return Me.tableUsePhone
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PriorityList() As PriorityListDataTable
        Get
            ' Matches the "PriorityList" table name, and the field is returned unchanged.
            Return Me.tablePriorityList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PayControlList() As PayControlListDataTable
        Get
            ' Returns the field for the "PayControlList" table.
            Return Me.tablePayControlList
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UCModuleList() As UCModuleListDataTable
        Get
            ' Last of the table properties here. Like the others, it returns its field as is, for
            ' the "UCModuleList" table named in the deserialization checks.
            Return Me.tableUCModuleList
        End Get
    End Property
    
End Class
