'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PageConfig"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PageConfig
    Inherits Global.System.Data.DataSet
    
    Private tablePage As PageDataTable
    
    Private tableTabInfo As TabInfoDataTable
    
    Private tableTabBar As TabBarDataTable
    
    Private tablePane As PaneDataTable
    
    Private tablePaneLocation As PaneLocationDataTable
    
    Private tablePart As PartDataTable
    
    Private tablePartCfgItem As PartCfgItemDataTable
    
    Private tablePartCfgCtl As PartCfgCtlDataTable
    
    Private tablePartConfig As PartConfigDataTable
    
    Private tableDropDownMenuItems As DropDownMenuItemsDataTable
    
    Private tableFilterSet As FilterSetDataTable
    
    Private tableFilterItem As FilterItemDataTable
    
    Private tableThemeList As ThemeListDataTable
    
    Private tableDocTypeConfig As DocTypeConfigDataTable
    
    Private tableCodeSet As CodeSetDataTable
    
    Private tableCodeSetFilter As CodeSetFilterDataTable
    
    Private tableFileViewerConfig As FileViewerConfigDataTable
    
    Private tableDropDownMenu As DropDownMenuDataTable
    
    Private tableFlexKeyItem As FlexKeyItemDataTable
    
    Private tableFilterInGrid As FilterInGridDataTable
    
    Private relationTabBarTabInfo As Global.System.Data.DataRelation
    
    Private relationPageTabBar As Global.System.Data.DataRelation
    
    Private relationPagePane As Global.System.Data.DataRelation
    
    Private relationPaneLocationPane As Global.System.Data.DataRelation
    
    Private relationPartPartCfgItem As Global.System.Data.DataRelation
    
    Private relationPartCfgItem_ControlList As Global.System.Data.DataRelation
    
    Private relationPartCfgItem_Configuration As Global.System.Data.DataRelation
    
    Private relationDropDownMenuItemsDefinitions As Global.System.Data.DataRelation
    
    Private relationFilterSetItems As Global.System.Data.DataRelation
    
    Private relationCodeSetCodeSetFilter As Global.System.Data.DataRelation
    
    Private relationFilterSet_FilterInGrid As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Page")) Is Nothing) Then
                MyBase.Tables.Add(New PageDataTable(ds.Tables("Page")))
            End If
            If (Not (ds.Tables("TabInfo")) Is Nothing) Then
                MyBase.Tables.Add(New TabInfoDataTable(ds.Tables("TabInfo")))
            End If
            If (Not (ds.Tables("TabBar")) Is Nothing) Then
                MyBase.Tables.Add(New TabBarDataTable(ds.Tables("TabBar")))
            End If
            If (Not (ds.Tables("Pane")) Is Nothing) Then
                MyBase.Tables.Add(New PaneDataTable(ds.Tables("Pane")))
            End If
            If (Not (ds.Tables("PaneLocation")) Is Nothing) Then
                MyBase.Tables.Add(New PaneLocationDataTable(ds.Tables("PaneLocation")))
            End If
            If (Not (ds.Tables("Part")) Is Nothing) Then
                MyBase.Tables.Add(New PartDataTable(ds.Tables("Part")))
            End If
            If (Not (ds.Tables("PartCfgItem")) Is Nothing) Then
                MyBase.Tables.Add(New PartCfgItemDataTable(ds.Tables("PartCfgItem")))
            End If
            If (Not (ds.Tables("PartCfgCtl")) Is Nothing) Then
                MyBase.Tables.Add(New PartCfgCtlDataTable(ds.Tables("PartCfgCtl")))
            End If
            If (Not (ds.Tables("PartConfig")) Is Nothing) Then
                MyBase.Tables.Add(New PartConfigDataTable(ds.Tables("PartConfig")))
            End If
            If (Not (ds.Tables("DropDownMenuItems")) Is Nothing) Then
                MyBase.Tables.Add(New DropDownMenuItemsDataTable(ds.Tables("DropDownMenuItems")))
            End If
            If (Not (ds.Tables("FilterSet")) Is Nothing) Then
                MyBase.Tables.Add(New FilterSetDataTable(ds.Tables("FilterSet")))
            End If
            If (Not (ds.Tables("FilterItem")) Is Nothing) Then
                MyBase.Tables.Add(New FilterItemDataTable(ds.Tables("FilterItem")))
            End If
            If (Not (ds.Tables("ThemeList")) Is Nothing) Then
                MyBase.Tables.Add(New ThemeListDataTable(ds.Tables("ThemeList")))
            End If
            If (Not (ds.Tables("DocTypeConfig")) Is Nothing) Then
                MyBase.Tables.Add(New DocTypeConfigDataTable(ds.Tables("DocTypeConfig")))
            End If
            If (Not (ds.Tables("CodeSet")) Is Nothing) Then
                MyBase.Tables.Add(New CodeSetDataTable(ds.Tables("CodeSet")))
            End If
            If (Not (ds.Tables("CodeSetFilter")) Is Nothing) Then
                MyBase.Tables.Add(New CodeSetFilterDataTable(ds.Tables("CodeSetFilter")))
            End If
            If (Not (ds.Tables("FileViewerConfig")) Is Nothing) Then
                MyBase.Tables.Add(New FileViewerConfigDataTable(ds.Tables("FileViewerConfig")))
            End If
            If (Not (ds.Tables("DropDownMenu")) Is Nothing) Then
                MyBase.Tables.Add(New DropDownMenuDataTable(ds.Tables("DropDownMenu")))
            End If
            If (Not (ds.Tables("FlexKeyItem")) Is Nothing) Then
                MyBase.Tables.Add(New FlexKeyItemDataTable(ds.Tables("FlexKeyItem")))
            End If
            If (Not (ds.Tables("FilterInGrid")) Is Nothing) Then
                MyBase.Tables.Add(New FilterInGridDataTable(ds.Tables("FilterInGrid")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Page() As PageDataTable
        Get
            Return Me.tablePage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabInfo() As TabInfoDataTable
        Get
            Return Me.tableTabInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabBar() As TabBarDataTable
        Get
            Return Me.tableTabBar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pane() As PaneDataTable
        Get
            Return Me.tablePane
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PaneLocation() As PaneLocationDataTable
        Get
            Return Me.tablePaneLocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Part() As PartDataTable
        Get
            Return Me.tablePart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartCfgItem() As PartCfgItemDataTable
        Get
            Return Me.tablePartCfgItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartCfgCtl() As PartCfgCtlDataTable
        Get
            Return Me.tablePartCfgCtl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartConfig() As PartConfigDataTable
        Get
            Return Me.tablePartConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DropDownMenuItems() As DropDownMenuItemsDataTable
        Get
            Return Me.tableDropDownMenuItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilterSet() As FilterSetDataTable
        Get
            Return Me.tableFilterSet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilterItem() As FilterItemDataTable
        Get
            Return Me.tableFilterItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ThemeList() As ThemeListDataTable
        Get
            Return Me.tableThemeList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocTypeConfig() As DocTypeConfigDataTable
        Get
            Return Me.tableDocTypeConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodeSet() As CodeSetDataTable
        Get
            Return Me.tableCodeSet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodeSetFilter() As CodeSetFilterDataTable
        Get
            Return Me.tableCodeSetFilter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FileViewerConfig() As FileViewerConfigDataTable
        Get
            Return Me.tableFileViewerConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DropDownMenu() As DropDownMenuDataTable
        Get
            Return Me.tableDropDownMenu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlexKeyItem() As FlexKeyItemDataTable
        Get
            Return Me.tableFlexKeyItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilterInGrid() As FilterInGridDataTable
        Get
            Return Me.tableFilterInGrid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PageConfig = CType(MyBase.Clone,PageConfig)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Page")) Is Nothing) Then
                MyBase.Tables.Add(New PageDataTable(ds.Tables("Page")))
            End If
            If (Not (ds.Tables("TabInfo")) Is Nothing) Then
                MyBase.Tables.Add(New TabInfoDataTable(ds.Tables("TabInfo")))
            End If
            If (Not (ds.Tables("TabBar")) Is Nothing) Then
                MyBase.Tables.Add(New TabBarDataTable(ds.Tables("TabBar")))
            End If
            If (Not (ds.Tables("Pane")) Is Nothing) Then
                MyBase.Tables.Add(New PaneDataTable(ds.Tables("Pane")))
            End If
            If (Not (ds.Tables("PaneLocation")) Is Nothing) Then
                MyBase.Tables.Add(New PaneLocationDataTable(ds.Tables("PaneLocation")))
            End If
            If (Not (ds.Tables("Part")) Is Nothing) Then
                MyBase.Tables.Add(New PartDataTable(ds.Tables("Part")))
            End If
            If (Not (ds.Tables("PartCfgItem")) Is Nothing) Then
                MyBase.Tables.Add(New PartCfgItemDataTable(ds.Tables("PartCfgItem")))
            End If
            If (Not (ds.Tables("PartCfgCtl")) Is Nothing) Then
                MyBase.Tables.Add(New PartCfgCtlDataTable(ds.Tables("PartCfgCtl")))
            End If
            If (Not (ds.Tables("PartConfig")) Is Nothing) Then
                MyBase.Tables.Add(New PartConfigDataTable(ds.Tables("PartConfig")))
            End If
            If (Not (ds.Tables("DropDownMenuItems")) Is Nothing) Then
                MyBase.Tables.Add(New DropDownMenuItemsDataTable(ds.Tables("DropDownMenuItems")))
            End If
            If (Not (ds.Tables("FilterSet")) Is Nothing) Then
                MyBase.Tables.Add(New FilterSetDataTable(ds.Tables("FilterSet")))
            End If
            If (Not (ds.Tables("FilterItem")) Is Nothing) Then
                MyBase.Tables.Add(New FilterItemDataTable(ds.Tables("FilterItem")))
            End If
            If (Not (ds.Tables("ThemeList")) Is Nothing) Then
                MyBase.Tables.Add(New ThemeListDataTable(ds.Tables("ThemeList")))
            End If
            If (Not (ds.Tables("DocTypeConfig")) Is Nothing) Then
                MyBase.Tables.Add(New DocTypeConfigDataTable(ds.Tables("DocTypeConfig")))
            End If
            If (Not (ds.Tables("CodeSet")) Is Nothing) Then
                MyBase.Tables.Add(New CodeSetDataTable(ds.Tables("CodeSet")))
            End If
            If (Not (ds.Tables("CodeSetFilter")) Is Nothing) Then
                MyBase.Tables.Add(New CodeSetFilterDataTable(ds.Tables("CodeSetFilter")))
            End If
            If (Not (ds.Tables("FileViewerConfig")) Is Nothing) Then
                MyBase.Tables.Add(New FileViewerConfigDataTable(ds.Tables("FileViewerConfig")))
            End If
            If (Not (ds.Tables("DropDownMenu")) Is Nothing) Then
                MyBase.Tables.Add(New DropDownMenuDataTable(ds.Tables("DropDownMenu")))
            End If
            If (Not (ds.Tables("FlexKeyItem")) Is Nothing) Then
                MyBase.Tables.Add(New FlexKeyItemDataTable(ds.Tables("FlexKeyItem")))
            End If
            If (Not (ds.Tables("FilterInGrid")) Is Nothing) Then
                MyBase.Tables.Add(New FilterInGridDataTable(ds.Tables("FilterInGrid")))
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
        Me.tablePage = CType(MyBase.Tables("Page"),PageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePage) Is Nothing) Then
                Me.tablePage.InitVars
            End If
        End If
        Me.tableTabInfo = CType(MyBase.Tables("TabInfo"),TabInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabInfo) Is Nothing) Then
                Me.tableTabInfo.InitVars
            End If
        End If
        Me.tableTabBar = CType(MyBase.Tables("TabBar"),TabBarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabBar) Is Nothing) Then
                Me.tableTabBar.InitVars
            End If
        End If
        Me.tablePane = CType(MyBase.Tables("Pane"),PaneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePane) Is Nothing) Then
                Me.tablePane.InitVars
            End If
        End If
        Me.tablePaneLocation = CType(MyBase.Tables("PaneLocation"),PaneLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePaneLocation) Is Nothing) Then
                Me.tablePaneLocation.InitVars
            End If
        End If
        Me.tablePart = CType(MyBase.Tables("Part"),PartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePart) Is Nothing) Then
                Me.tablePart.InitVars
            End If
        End If
        Me.tablePartCfgItem = CType(MyBase.Tables("PartCfgItem"),PartCfgItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartCfgItem) Is Nothing) Then
                Me.tablePartCfgItem.InitVars
            End If
        End If
        Me.tablePartCfgCtl = CType(MyBase.Tables("PartCfgCtl"),PartCfgCtlDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartCfgCtl) Is Nothing) Then
                Me.tablePartCfgCtl.InitVars
            End If
        End If
        Me.tablePartConfig = CType(MyBase.Tables("PartConfig"),PartConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartConfig) Is Nothing) Then
                Me.tablePartConfig.InitVars
            End If
        End If
        Me.tableDropDownMenuItems = CType(MyBase.Tables("DropDownMenuItems"),DropDownMenuItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDropDownMenuItems) Is Nothing) Then
                Me.tableDropDownMenuItems.InitVars
            End If
        End If
        Me.tableFilterSet = CType(MyBase.Tables("FilterSet"),FilterSetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilterSet) Is Nothing) Then
                Me.tableFilterSet.InitVars
            End If
        End If
        Me.tableFilterItem = CType(MyBase.Tables("FilterItem"),FilterItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilterItem) Is Nothing) Then
                Me.tableFilterItem.InitVars
            End If
        End If
        Me.tableThemeList = CType(MyBase.Tables("ThemeList"),ThemeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableThemeList) Is Nothing) Then
                Me.tableThemeList.InitVars
            End If
        End If
        Me.tableDocTypeConfig = CType(MyBase.Tables("DocTypeConfig"),DocTypeConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocTypeConfig) Is Nothing) Then
                Me.tableDocTypeConfig.InitVars
            End If
        End If
        Me.tableCodeSet = CType(MyBase.Tables("CodeSet"),CodeSetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodeSet) Is Nothing) Then
                Me.tableCodeSet.InitVars
            End If
        End If
        Me.tableCodeSetFilter = CType(MyBase.Tables("CodeSetFilter"),CodeSetFilterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodeSetFilter) Is Nothing) Then
                Me.tableCodeSetFilter.InitVars
            End If
        End If
        Me.tableFileViewerConfig = CType(MyBase.Tables("FileViewerConfig"),FileViewerConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileViewerConfig) Is Nothing) Then
                Me.tableFileViewerConfig.InitVars
            End If
        End If
        Me.tableDropDownMenu = CType(MyBase.Tables("DropDownMenu"),DropDownMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDropDownMenu) Is Nothing) Then
                Me.tableDropDownMenu.InitVars
            End If
        End If
        Me.tableFlexKeyItem = CType(MyBase.Tables("FlexKeyItem"),FlexKeyItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlexKeyItem) Is Nothing) Then
                Me.tableFlexKeyItem.InitVars
            End If
        End If
        Me.tableFilterInGrid = CType(MyBase.Tables("FilterInGrid"),FilterInGridDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilterInGrid) Is Nothing) Then
                Me.tableFilterInGrid.InitVars
            End If
        End If
        Me.relationTabBarTabInfo = Me.Relations("TabBarTabInfo")
        Me.relationPageTabBar = Me.Relations("PageTabBar")
        Me.relationPagePane = Me.Relations("PagePane")
        Me.relationPaneLocationPane = Me.Relations("PaneLocationPane")
        Me.relationPartPartCfgItem = Me.Relations("PartPartCfgItem")
        Me.relationPartCfgItem_ControlList = Me.Relations("PartCfgItem_ControlList")
        Me.relationPartCfgItem_Configuration = Me.Relations("PartCfgItem_Configuration")
        Me.relationDropDownMenuItemsDefinitions = Me.Relations("DropDownMenuItemsDefinitions")
        Me.relationFilterSetItems = Me.Relations("FilterSetItems")
        Me.relationCodeSetCodeSetFilter = Me.Relations("CodeSetCodeSetFilter")
        Me.relationFilterSet_FilterInGrid = Me.Relations("FilterSet_FilterInGrid")
    End Sub
    
End Class
