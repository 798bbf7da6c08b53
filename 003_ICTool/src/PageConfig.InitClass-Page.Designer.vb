Option Strict Off
Option Explicit On

Partial Public Class PageConfig
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PageConfig"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PageConfig.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePage = New PageDataTable()
        MyBase.Tables.Add(Me.tablePage)
        Me.tableTabInfo = New TabInfoDataTable()
        MyBase.Tables.Add(Me.tableTabInfo)
        Me.tableTabBar = New TabBarDataTable()
        MyBase.Tables.Add(Me.tableTabBar)
        Me.tablePane = New PaneDataTable()
        MyBase.Tables.Add(Me.tablePane)
        Me.tablePaneLocation = New PaneLocationDataTable()
        MyBase.Tables.Add(Me.tablePaneLocation)
        Me.tablePart = New PartDataTable()
        MyBase.Tables.Add(Me.tablePart)
        Me.tablePartCfgItem = New PartCfgItemDataTable()
        MyBase.Tables.Add(Me.tablePartCfgItem)
        Me.tablePartCfgCtl = New PartCfgCtlDataTable()
        MyBase.Tables.Add(Me.tablePartCfgCtl)
        Me.tablePartConfig = New PartConfigDataTable()
        MyBase.Tables.Add(Me.tablePartConfig)
        Me.tableDropDownMenuItems = New DropDownMenuItemsDataTable()
        MyBase.Tables.Add(Me.tableDropDownMenuItems)
        Me.tableFilterSet = New FilterSetDataTable()
        MyBase.Tables.Add(Me.tableFilterSet)
        Me.tableFilterItem = New FilterItemDataTable()
        MyBase.Tables.Add(Me.tableFilterItem)
        Me.tableThemeList = New ThemeListDataTable()
        MyBase.Tables.Add(Me.tableThemeList)
        Me.tableDocTypeConfig = New DocTypeConfigDataTable()
        MyBase.Tables.Add(Me.tableDocTypeConfig)
        Me.tableCodeSet = New CodeSetDataTable()
        MyBase.Tables.Add(Me.tableCodeSet)
        Me.tableCodeSetFilter = New CodeSetFilterDataTable()
        MyBase.Tables.Add(Me.tableCodeSetFilter)
        Me.tableFileViewerConfig = New FileViewerConfigDataTable()
        MyBase.Tables.Add(Me.tableFileViewerConfig)
        Me.tableDropDownMenu = New DropDownMenuDataTable()
        MyBase.Tables.Add(Me.tableDropDownMenu)
        Me.tableFlexKeyItem = New FlexKeyItemDataTable()
        MyBase.Tables.Add(Me.tableFlexKeyItem)
        Me.tableFilterInGrid = New FilterInGridDataTable()
        MyBase.Tables.Add(Me.tableFilterInGrid)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("TabBarTabInfo", New Global.System.Data.DataColumn() {Me.tableTabBar.PageNameColumn, Me.tableTabBar.TabBarNameColumn}, New Global.System.Data.DataColumn() {Me.tableTabInfo.PageNameColumn, Me.tableTabInfo.TabBarNameColumn})
        Me.tableTabInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PageTabBar", New Global.System.Data.DataColumn() {Me.tablePage.PageNameColumn}, New Global.System.Data.DataColumn() {Me.tableTabBar.PageNameColumn})
        Me.tableTabBar.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PagePane", New Global.System.Data.DataColumn() {Me.tablePage.PageNameColumn}, New Global.System.Data.DataColumn() {Me.tablePane.PageNameColumn})
        Me.tablePane.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PaneLocationPane", New Global.System.Data.DataColumn() {Me.tablePaneLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tablePane.LocationCodeColumn})
        Me.tablePane.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PartPartCfgItem", New Global.System.Data.DataColumn() {Me.tablePart.PartNameColumn}, New Global.System.Data.DataColumn() {Me.tablePartCfgItem.PartNameColumn})
        Me.tablePartCfgItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PartCfgItem_ControlList", New Global.System.Data.DataColumn() {Me.tablePartCfgItem.PartNameColumn, Me.tablePartCfgItem.ItemNameColumn}, New Global.System.Data.DataColumn() {Me.tablePartCfgCtl.PartNameColumn, Me.tablePartCfgCtl.ItemNameColumn})
        Me.tablePartCfgCtl.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PartCfgItem_Configuration", New Global.System.Data.DataColumn() {Me.tablePartCfgItem.PartNameColumn, Me.tablePartCfgItem.ItemNameColumn}, New Global.System.Data.DataColumn() {Me.tablePartConfig.PartNameColumn, Me.tablePartConfig.ItemNameColumn})
        Me.tablePartConfig.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DropDownMenuItemsDefinitions", New Global.System.Data.DataColumn() {Me.tableDropDownMenu.ddMenuIDColumn}, New Global.System.Data.DataColumn() {Me.tableDropDownMenuItems.ddMenuIDColumn})
        Me.tableDropDownMenuItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FilterSetItems", New Global.System.Data.DataColumn() {Me.tableFilterSet.FilterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableFilterItem.FilterKeyColumn})
        Me.tableFilterItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CodeSetCodeSetFilter", New Global.System.Data.DataColumn() {Me.tableCodeSet.SetNameColumn}, New Global.System.Data.DataColumn() {Me.tableCodeSetFilter.SetNameColumn})
        Me.tableCodeSetFilter.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationTabBarTabInfo = New Global.System.Data.DataRelation("TabBarTabInfo", New Global.System.Data.DataColumn() {Me.tableTabBar.PageNameColumn, Me.tableTabBar.TabBarNameColumn}, New Global.System.Data.DataColumn() {Me.tableTabInfo.PageNameColumn, Me.tableTabInfo.TabBarNameColumn}, false)
        Me.Relations.Add(Me.relationTabBarTabInfo)
        Me.relationPageTabBar = New Global.System.Data.DataRelation("PageTabBar", New Global.System.Data.DataColumn() {Me.tablePage.PageNameColumn}, New Global.System.Data.DataColumn() {Me.tableTabBar.PageNameColumn}, false)
        Me.Relations.Add(Me.relationPageTabBar)
        Me.relationPagePane = New Global.System.Data.DataRelation("PagePane", New Global.System.Data.DataColumn() {Me.tablePage.PageNameColumn}, New Global.System.Data.DataColumn() {Me.tablePane.PageNameColumn}, false)
        Me.Relations.Add(Me.relationPagePane)
        Me.relationPaneLocationPane = New Global.System.Data.DataRelation("PaneLocationPane", New Global.System.Data.DataColumn() {Me.tablePaneLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tablePane.LocationCodeColumn}, false)
        Me.Relations.Add(Me.relationPaneLocationPane)
        Me.relationPartPartCfgItem = New Global.System.Data.DataRelation("PartPartCfgItem", New Global.System.Data.DataColumn() {Me.tablePart.PartNameColumn}, New Global.System.Data.DataColumn() {Me.tablePartCfgItem.PartNameColumn}, false)
        Me.Relations.Add(Me.relationPartPartCfgItem)
        Me.relationPartCfgItem_ControlList = New Global.System.Data.DataRelation("PartCfgItem_ControlList", New Global.System.Data.DataColumn() {Me.tablePartCfgItem.PartNameColumn, Me.tablePartCfgItem.ItemNameColumn}, New Global.System.Data.DataColumn() {Me.tablePartCfgCtl.PartNameColumn, Me.tablePartCfgCtl.ItemNameColumn}, false)
        Me.Relations.Add(Me.relationPartCfgItem_ControlList)
        Me.relationPartCfgItem_Configuration = New Global.System.Data.DataRelation("PartCfgItem_Configuration", New Global.System.Data.DataColumn() {Me.tablePartCfgItem.PartNameColumn, Me.tablePartCfgItem.ItemNameColumn}, New Global.System.Data.DataColumn() {Me.tablePartConfig.PartNameColumn, Me.tablePartConfig.ItemNameColumn}, false)
        Me.Relations.Add(Me.relationPartCfgItem_Configuration)
        Me.relationDropDownMenuItemsDefinitions = New Global.System.Data.DataRelation("DropDownMenuItemsDefinitions", New Global.System.Data.DataColumn() {Me.tableDropDownMenu.ddMenuIDColumn}, New Global.System.Data.DataColumn() {Me.tableDropDownMenuItems.ddMenuIDColumn}, false)
        Me.Relations.Add(Me.relationDropDownMenuItemsDefinitions)
        Me.relationFilterSetItems = New Global.System.Data.DataRelation("FilterSetItems", New Global.System.Data.DataColumn() {Me.tableFilterSet.FilterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableFilterItem.FilterKeyColumn}, false)
        Me.Relations.Add(Me.relationFilterSetItems)
        Me.relationCodeSetCodeSetFilter = New Global.System.Data.DataRelation("CodeSetCodeSetFilter", New Global.System.Data.DataColumn() {Me.tableCodeSet.SetNameColumn}, New Global.System.Data.DataColumn() {Me.tableCodeSetFilter.SetNameColumn}, false)
        Me.Relations.Add(Me.relationCodeSetCodeSetFilter)
        Me.relationFilterSet_FilterInGrid = New Global.System.Data.DataRelation("FilterSet_FilterInGrid", New Global.System.Data.DataColumn() {Me.tableFilterSet.FilterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableFilterInGrid.FilterKeyColumn}, false)
        Me.Relations.Add(Me.relationFilterSet_FilterInGrid)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTabInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTabBar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePane() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePaneLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePartCfgItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePartCfgCtl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePartConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDropDownMenuItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFilterSet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFilterItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeThemeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocTypeConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCodeSet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCodeSetFilter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFileViewerConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDropDownMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFlexKeyItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFilterInGrid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PageConfig = New PageConfig()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PageDataTable
        Inherits Global.System.Data.TypedTableBase(Of PageRow)
        
        Private columnPageName As Global.System.Data.DataColumn
        
        Private columnUCModule As Global.System.Data.DataColumn
        
        Private columnUCFunction As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Page"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UCModuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCModule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UCFunctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCFunction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PageRow
            Get
                Return CType(Me.Rows(index),PageRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PageRowChanging As PageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PageRowChanged As PageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PageRowDeleting As PageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PageRowDeleted As PageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPageRow(ByVal row As PageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPageRow(ByVal PageName As String, ByVal UCModule As String, ByVal UCFunction As String) As PageRow
            Dim rowPageRow As PageRow = CType(Me.NewRow,PageRow)
            Dim columnValuesArray() As Object = New Object() {PageName, UCModule, UCFunction}
            rowPageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPageRow)
            Return rowPageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByPageName(ByVal PageName As String) As PageRow
            Return CType(Me.Rows.Find(New Object() {PageName}),PageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PageDataTable = CType(MyBase.Clone,PageDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
