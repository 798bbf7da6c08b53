'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LocalData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LocalData
    Inherits Global.System.Data.DataSet
    
    Private tableGridData As GridDataDataTable
    
    Private tablePreferenceCfg As PreferenceCfgDataTable
    
    Private tableImportOptions As ImportOptionsDataTable
    
    Private tableImportAccounts As ImportAccountsDataTable
    
    Private tableImportColMap As ImportColMapDataTable
    
    Private tableImportSourceColumn As ImportSourceColumnDataTable
    
    Private tableUserValues As UserValuesDataTable
    
    Private tableCastegoryData As CastegoryDataDataTable
    
    Private tableBillingCodeData As BillingCodeDataDataTable
    
    Private relationImportColumnUDNote As Global.System.Data.DataRelation
    
    Private relationImportColumnNote As Global.System.Data.DataRelation
    
    Private relationImportOptionsAccounts As Global.System.Data.DataRelation
    
    Private relationImportColumnAmount As Global.System.Data.DataRelation
    
    Private relationImportColumnUnits As Global.System.Data.DataRelation
    
    Private relationImportColumnUOM As Global.System.Data.DataRelation
    
    Private relationImportOptionsColumnMap As Global.System.Data.DataRelation
    
    Private relationImportColMap As Global.System.Data.DataRelation
    
    Private relationPreferenceCfgUserValues As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("GridData")) Is Nothing) Then
                MyBase.Tables.Add(New GridDataDataTable(ds.Tables("GridData")))
            End If
            If (Not (ds.Tables("PreferenceCfg")) Is Nothing) Then
                MyBase.Tables.Add(New PreferenceCfgDataTable(ds.Tables("PreferenceCfg")))
            End If
            If (Not (ds.Tables("ImportOptions")) Is Nothing) Then
                MyBase.Tables.Add(New ImportOptionsDataTable(ds.Tables("ImportOptions")))
            End If
            If (Not (ds.Tables("ImportAccounts")) Is Nothing) Then
                MyBase.Tables.Add(New ImportAccountsDataTable(ds.Tables("ImportAccounts")))
            End If
            If (Not (ds.Tables("ImportColMap")) Is Nothing) Then
                MyBase.Tables.Add(New ImportColMapDataTable(ds.Tables("ImportColMap")))
            End If
            If (Not (ds.Tables("ImportSourceColumn")) Is Nothing) Then
                MyBase.Tables.Add(New ImportSourceColumnDataTable(ds.Tables("ImportSourceColumn")))
            End If
            If (Not (ds.Tables("UserValues")) Is Nothing) Then
                MyBase.Tables.Add(New UserValuesDataTable(ds.Tables("UserValues")))
            End If
            If (Not (ds.Tables("CastegoryData")) Is Nothing) Then
                MyBase.Tables.Add(New CastegoryDataDataTable(ds.Tables("CastegoryData")))
            End If
            If (Not (ds.Tables("BillingCodeData")) Is Nothing) Then
                MyBase.Tables.Add(New BillingCodeDataDataTable(ds.Tables("BillingCodeData")))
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
    Public ReadOnly Property GridData() As GridDataDataTable
        Get
            Return Me.tableGridData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PreferenceCfg() As PreferenceCfgDataTable
        Get
            Return Me.tablePreferenceCfg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportOptions() As ImportOptionsDataTable
        Get
            Return Me.tableImportOptions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportAccounts() As ImportAccountsDataTable
        Get
            Return Me.tableImportAccounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportColMap() As ImportColMapDataTable
        Get
            Return Me.tableImportColMap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportSourceColumn() As ImportSourceColumnDataTable
        Get
            Return Me.tableImportSourceColumn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserValues() As UserValuesDataTable
        Get
            Return Me.tableUserValues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CastegoryData() As CastegoryDataDataTable
        Get
            Return Me.tableCastegoryData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BillingCodeData() As BillingCodeDataDataTable
        Get
            Return Me.tableBillingCodeData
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
        Dim cln As LocalData = CType(MyBase.Clone,LocalData)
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
            If (Not (ds.Tables("GridData")) Is Nothing) Then
                MyBase.Tables.Add(New GridDataDataTable(ds.Tables("GridData")))
            End If
            If (Not (ds.Tables("PreferenceCfg")) Is Nothing) Then
                MyBase.Tables.Add(New PreferenceCfgDataTable(ds.Tables("PreferenceCfg")))
            End If
            If (Not (ds.Tables("ImportOptions")) Is Nothing) Then
                MyBase.Tables.Add(New ImportOptionsDataTable(ds.Tables("ImportOptions")))
            End If
            If (Not (ds.Tables("ImportAccounts")) Is Nothing) Then
                MyBase.Tables.Add(New ImportAccountsDataTable(ds.Tables("ImportAccounts")))
            End If
            If (Not (ds.Tables("ImportColMap")) Is Nothing) Then
                MyBase.Tables.Add(New ImportColMapDataTable(ds.Tables("ImportColMap")))
            End If
            If (Not (ds.Tables("ImportSourceColumn")) Is Nothing) Then
                MyBase.Tables.Add(New ImportSourceColumnDataTable(ds.Tables("ImportSourceColumn")))
            End If
            If (Not (ds.Tables("UserValues")) Is Nothing) Then
                MyBase.Tables.Add(New UserValuesDataTable(ds.Tables("UserValues")))
            End If
            If (Not (ds.Tables("CastegoryData")) Is Nothing) Then
                MyBase.Tables.Add(New CastegoryDataDataTable(ds.Tables("CastegoryData")))
            End If
            If (Not (ds.Tables("BillingCodeData")) Is Nothing) Then
                MyBase.Tables.Add(New BillingCodeDataDataTable(ds.Tables("BillingCodeData")))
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
        Me.tableGridData = CType(MyBase.Tables("GridData"),GridDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGridData) Is Nothing) Then
                Me.tableGridData.InitVars
            End If
        End If
        Me.tablePreferenceCfg = CType(MyBase.Tables("PreferenceCfg"),PreferenceCfgDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePreferenceCfg) Is Nothing) Then
                Me.tablePreferenceCfg.InitVars
            End If
        End If
        Me.tableImportOptions = CType(MyBase.Tables("ImportOptions"),ImportOptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportOptions) Is Nothing) Then
                Me.tableImportOptions.InitVars
            End If
        End If
        Me.tableImportAccounts = CType(MyBase.Tables("ImportAccounts"),ImportAccountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportAccounts) Is Nothing) Then
                Me.tableImportAccounts.InitVars
            End If
        End If
        Me.tableImportColMap = CType(MyBase.Tables("ImportColMap"),ImportColMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportColMap) Is Nothing) Then
                Me.tableImportColMap.InitVars
            End If
        End If
        Me.tableImportSourceColumn = CType(MyBase.Tables("ImportSourceColumn"),ImportSourceColumnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportSourceColumn) Is Nothing) Then
                Me.tableImportSourceColumn.InitVars
            End If
        End If
        Me.tableUserValues = CType(MyBase.Tables("UserValues"),UserValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserValues) Is Nothing) Then
                Me.tableUserValues.InitVars
            End If
        End If
        Me.tableCastegoryData = CType(MyBase.Tables("CastegoryData"),CastegoryDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCastegoryData) Is Nothing) Then
                Me.tableCastegoryData.InitVars
            End If
        End If
        Me.tableBillingCodeData = CType(MyBase.Tables("BillingCodeData"),BillingCodeDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBillingCodeData) Is Nothing) Then
                Me.tableBillingCodeData.InitVars
            End If
        End If
        Me.relationImportColumnUDNote = Me.Relations("ImportColumnUDNote")
        Me.relationImportColumnNote = Me.Relations("ImportColumnNote")
        Me.relationImportOptionsAccounts = Me.Relations("ImportOptionsAccounts")
        Me.relationImportColumnAmount = Me.Relations("ImportColumnAmount")
        Me.relationImportColumnUnits = Me.Relations("ImportColumnUnits")
        Me.relationImportColumnUOM = Me.Relations("ImportColumnUOM")
        Me.relationImportOptionsColumnMap = Me.Relations("ImportOptionsColumnMap")
        Me.relationImportColMap = Me.Relations("ImportColMap")
        Me.relationPreferenceCfgUserValues = Me.Relations("PreferenceCfgUserValues")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "LocalData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LocalData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGridData = New GridDataDataTable()
        MyBase.Tables.Add(Me.tableGridData)
        Me.tablePreferenceCfg = New PreferenceCfgDataTable()
        MyBase.Tables.Add(Me.tablePreferenceCfg)
        Me.tableImportOptions = New ImportOptionsDataTable()
        MyBase.Tables.Add(Me.tableImportOptions)
        Me.tableImportAccounts = New ImportAccountsDataTable()
        MyBase.Tables.Add(Me.tableImportAccounts)
        Me.tableImportColMap = New ImportColMapDataTable()
        MyBase.Tables.Add(Me.tableImportColMap)
        Me.tableImportSourceColumn = New ImportSourceColumnDataTable()
        MyBase.Tables.Add(Me.tableImportSourceColumn)
        Me.tableUserValues = New UserValuesDataTable()
        MyBase.Tables.Add(Me.tableUserValues)
        Me.tableCastegoryData = New CastegoryDataDataTable()
        MyBase.Tables.Add(Me.tableCastegoryData)
        Me.tableBillingCodeData = New BillingCodeDataDataTable()
        MyBase.Tables.Add(Me.tableBillingCodeData)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportColumnUDNote", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.NotesUDSaveColumnColumn})
        Me.tableImportAccounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportColumnNote", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.NotesColumnColumn})
        Me.tableImportAccounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportOptionsAccounts", New Global.System.Data.DataColumn() {Me.tableImportOptions.ImportSetKeyColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.ImportSetKeyColumn})
        Me.tableImportAccounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportColumnAmount", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.AmountColumnColumn})
        Me.tableImportAccounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportColumnUnits", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.UnitsColumnColumn})
        Me.tableImportAccounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportColumnUOM", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.UOMColumnColumn})
        Me.tableImportAccounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportOptionsColumnMap", New Global.System.Data.DataColumn() {Me.tableImportOptions.ImportSetKeyColumn}, New Global.System.Data.DataColumn() {Me.tableImportColMap.ImportSetKeyColumn})
        Me.tableImportColMap.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ImportColMap", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportColMap.ImportColumnColumn})
        Me.tableImportColMap.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PreferenceCfgUserValues", New Global.System.Data.DataColumn() {Me.tablePreferenceCfg.CfgItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserValues.CfgItemKeyColumn})
        Me.tableUserValues.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationImportColumnUDNote = New Global.System.Data.DataRelation("ImportColumnUDNote", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.NotesUDSaveColumnColumn}, false)
        Me.Relations.Add(Me.relationImportColumnUDNote)
        Me.relationImportColumnNote = New Global.System.Data.DataRelation("ImportColumnNote", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.NotesColumnColumn}, false)
        Me.Relations.Add(Me.relationImportColumnNote)
        Me.relationImportOptionsAccounts = New Global.System.Data.DataRelation("ImportOptionsAccounts", New Global.System.Data.DataColumn() {Me.tableImportOptions.ImportSetKeyColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.ImportSetKeyColumn}, false)
        Me.Relations.Add(Me.relationImportOptionsAccounts)
        Me.relationImportColumnAmount = New Global.System.Data.DataRelation("ImportColumnAmount", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.AmountColumnColumn}, false)
        Me.Relations.Add(Me.relationImportColumnAmount)
        Me.relationImportColumnUnits = New Global.System.Data.DataRelation("ImportColumnUnits", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.UnitsColumnColumn}, false)
        Me.Relations.Add(Me.relationImportColumnUnits)
        Me.relationImportColumnUOM = New Global.System.Data.DataRelation("ImportColumnUOM", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportAccounts.UOMColumnColumn}, false)
        Me.Relations.Add(Me.relationImportColumnUOM)
        Me.relationImportOptionsColumnMap = New Global.System.Data.DataRelation("ImportOptionsColumnMap", New Global.System.Data.DataColumn() {Me.tableImportOptions.ImportSetKeyColumn}, New Global.System.Data.DataColumn() {Me.tableImportColMap.ImportSetKeyColumn}, false)
        Me.Relations.Add(Me.relationImportOptionsColumnMap)
        Me.relationImportColMap = New Global.System.Data.DataRelation("ImportColMap", New Global.System.Data.DataColumn() {Me.tableImportSourceColumn.NameColumn}, New Global.System.Data.DataColumn() {Me.tableImportColMap.ImportColumnColumn}, false)
        Me.Relations.Add(Me.relationImportColMap)
        Me.relationPreferenceCfgUserValues = New Global.System.Data.DataRelation("PreferenceCfgUserValues", New Global.System.Data.DataColumn() {Me.tablePreferenceCfg.CfgItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserValues.CfgItemKeyColumn}, false)
        Me.Relations.Add(Me.relationPreferenceCfgUserValues)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGridData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePreferenceCfg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportOptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportAccounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportColMap() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportSourceColumn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUserValues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCastegoryData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBillingCodeData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
