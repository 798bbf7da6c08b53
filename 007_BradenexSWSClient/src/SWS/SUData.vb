' SUData is a strongly typed DataSet that groups thirteen typed tables, from fileInfo through
' CityInfo, under one dataset name and XML namespace. The normal constructor builds every table
' and adds it to the base Tables collection. It also keeps a private field per table so the
' read-only accessors return a typed table without a name lookup. The deserialization constructor
' and ReadXmlSerializable rebuild those tables from incoming schema or XML, then call InitVars to
' rebind the fields by table name. SchemaChanged repeats that rebinding whenever a table or
' relation is removed. GetTypedDataSetSchema describes the type to XML serialization and adds its
' schema to a schema set at most once per identical copy.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("SUData"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class SUData
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached typed reference to the table named "fileInfo" in the base Tables collection.
        ''' InitClass sets it at construction and InitVars reassigns it by name lookup, so it
        ''' becomes Nothing whenever no table of that name is present.
        ''' </summary>
        Private tablefileInfo As fileInfoDataTable
        
        ''' <summary>
        ''' This field and each table field below follow the same caching rule as tablefileInfo: set
        ''' by InitClass, rebound by InitVars and Nothing when the named table is absent.
        ''' </summary>
        Private tableUserInfo As UserInfoDataTable
        
        Private tableEventLog As EventLogDataTable
        
        Private tableManifestInfo As ManifestInfoDataTable
        
        Private tableFileImage As FileImageDataTable
        
        Private tableFilterSet As FilterSetDataTable
        
        Private tableFilterItem As FilterItemDataTable
        
        Private tableWeatherAtLocation As WeatherAtLocationDataTable
        
        Private tableZipStation As ZipStationDataTable
        
        Private tableAccountContractLine As AccountContractLineDataTable
        
        Private tableAccountCaseList As AccountCaseListDataTable
        
        Private tableZipInfo As ZipInfoDataTable
        
        Private tableCityInfo As CityInfoDataTable
        
        ''' <summary>
        ''' Backs the overridden SchemaSerializationMode property. The default IncludeSchema means
        ''' serialized output carries the schema with the data unless a caller switches to
        ''' ExcludeSchema.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' Starts from an empty base DataSet, so every table comes from InitClass below.
            MyBase.New
            ' InitClass runs between BeginInit and EndInit so that building all thirteen tables is
            ' handled as one initialization step.
            Me.BeginInit
            Me.InitClass
            ' One shared handler watches both the table and relation collections. It is attached
            ' after InitClass, so the tables added during setup are already in place before any
            ' change is observed.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' Ends the initialization that began above, after the handlers are attached.
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing false tells the base constructor not to build the schema itself; the
            ' branches below build it from the serialized data instead.
            MyBase.New(info, context, false)
            ' In binary format the base constructor has already restored the tables, so only the
            ' cached fields need binding. False skips each table's own InitVars call.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Returning here skips both the XML schema rebuild and GetSerializationData, which
                ' the binary path does not use.
                Return
            End If
            ' The schema travels as XML text under the "XmlSchema" key. It is read before the mode
            ' check because both branches parse it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the schema is first loaded into a plain DataSet. Each table found
            ' there is wrapped in its typed class, and any table missing from the schema is
            ' skipped, so its field stays Nothing after InitVars.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Lookup is by exact table name. A schema table under another name gets no typed
                ' wrapper here and can only arrive untyped through the Merge below.
                If (Not (ds.Tables("fileInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New fileInfoDataTable(ds.Tables("fileInfo")))
                End If
                If (Not (ds.Tables("UserInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New UserInfoDataTable(ds.Tables("UserInfo")))
                End If
                If (Not (ds.Tables("EventLog")) Is Nothing) Then
                    MyBase.Tables.Add(New EventLogDataTable(ds.Tables("EventLog")))
                End If
                If (Not (ds.Tables("ManifestInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New ManifestInfoDataTable(ds.Tables("ManifestInfo")))
                End If
                If (Not (ds.Tables("FileImage")) Is Nothing) Then
                    MyBase.Tables.Add(New FileImageDataTable(ds.Tables("FileImage")))
                End If
                If (Not (ds.Tables("FilterSet")) Is Nothing) Then
                    MyBase.Tables.Add(New FilterSetDataTable(ds.Tables("FilterSet")))
                End If
                If (Not (ds.Tables("FilterItem")) Is Nothing) Then
                    MyBase.Tables.Add(New FilterItemDataTable(ds.Tables("FilterItem")))
                End If
                If (Not (ds.Tables("WeatherAtLocation")) Is Nothing) Then
                    MyBase.Tables.Add(New WeatherAtLocationDataTable(ds.Tables("WeatherAtLocation")))
                End If
                If (Not (ds.Tables("ZipStation")) Is Nothing) Then
                    MyBase.Tables.Add(New ZipStationDataTable(ds.Tables("ZipStation")))
                End If
                If (Not (ds.Tables("AccountContractLine")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountContractLineDataTable(ds.Tables("AccountContractLine")))
                End If
                If (Not (ds.Tables("AccountCaseList")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountCaseListDataTable(ds.Tables("AccountCaseList")))
                End If
                If (Not (ds.Tables("ZipInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New ZipInfoDataTable(ds.Tables("ZipInfo")))
                End If
                If (Not (ds.Tables("CityInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New CityInfoDataTable(ds.Tables("CityInfo")))
                End If
                ' Dataset-level settings are copied from the parsed schema rather than from
                ' InitClass, so a payload with other names or constraint settings keeps them.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' Copied after the tables are added, so the schema's EnforceConstraints value
                ' governs the rows loaded later by GetSerializationData.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' At this point ds holds only the schema. With preserveChanges False and
                ' MissingSchemaAction.Add, the merge brings over anything the typed wrappers did
                ' not cover, such as relations or tables with unknown names.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The parameterless overload calls InitVars(True), so each typed table present
                ' also initializes itself after the fields are rebound.
                Me.InitVars
            Else
                ' With ExcludeSchema the schema text is read straight into this instance, without
                ' the typed wrapping done in the other branch.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only now, after the tables exist. Loading it before the schema
            ' was built would leave nowhere to put the rows.
            Me.GetSerializationData(info, context)
            ' The schema-change handlers are attached last, matching the public constructor, so
            ' the rebuild steps above do not trigger a rebind partway through.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property fileInfo() As fileInfoDataTable
            Get
                ' Returns the cached field rather than looking up the table by name. After
                ' deserialization this is Nothing if the payload had no fileInfo table.
                Return Me.tablefileInfo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property UserInfo() As UserInfoDataTable
            Get
                ' Same cached-field pattern as fileInfo; Nothing if no UserInfo table was rebuilt.
                Return Me.tableUserInfo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property EventLog() As EventLogDataTable
            Get
                Return Me.tableEventLog
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ManifestInfo() As ManifestInfoDataTable
            Get
                Return Me.tableManifestInfo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FileImage() As FileImageDataTable
            Get
                Return Me.tableFileImage
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FilterSet() As FilterSetDataTable
            Get
                Return Me.tableFilterSet
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property FilterItem() As FilterItemDataTable
            Get
                Return Me.tableFilterItem
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property WeatherAtLocation() As WeatherAtLocationDataTable
            Get
                Return Me.tableWeatherAtLocation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ZipStation() As ZipStationDataTable
            Get
                Return Me.tableZipStation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountContractLine() As AccountContractLineDataTable
            Get
                Return Me.tableAccountContractLine
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AccountCaseList() As AccountCaseListDataTable
            Get
                Return Me.tableAccountCaseList
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ZipInfo() As ZipInfoDataTable
            Get
                Return Me.tableZipInfo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CityInfo() As CityInfoDataTable
            Get
                ' Last of the typed accessors; like the others it reflects the field as of the
                ' most recent InitVars or InitClass.
                Return Me.tableCityInfo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' The mode is held in this class rather than in the base so that InitClass and
                ' Clone can set and copy it.
                Return Me._schemaSerializationMode
            End Get
            Set
                ' Only the local field changes; the value takes effect the next time the DataSet
                ' is serialized.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                ' Shadows the base property only to hide it from designer serialization. It
                ' returns the same collection, so adding or removing through it still raises
                ' SchemaChanged.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                ' Hidden from designer serialization like Tables; removing a relation here also
                ' triggers the shared SchemaChanged handler.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Invoked by the base DataSet when it needs the typed structure built. It repeats the
            ' constructor's table setup but does not attach the schema-change handlers.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base clone copies structure only, not rows, and produces an SUData instance, so
            ' the cast holds.
            Dim cln As SUData = CType(MyBase.Clone,SUData)
            ' Rebinds the copy's cached fields so its typed accessors return the tables in the
            ' copy's own Tables collection.
            cln.InitVars
            ' The mode lives in a field of this class, so it is copied by hand to keep the clone
            ' serializing the same way.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False keeps the Tables collection out of designer serialization, because
            ' the tables are recreated by InitClass rather than persisted item by item.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Relations are likewise left out of designer serialization for the same reason as
            ' Tables.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' Called when XML serialization reads this DataSet. The reader is inspected to decide
            ' whether the payload carries an inline schema.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the tables built by the constructor, so the typed tables rebuilt
                ' from the payload do not collide with existing ones of the same name.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' The temporary DataSet takes both schema and rows from the reader. The rows then
                ' reach this instance through the Merge below.
                ds.ReadXml(reader)
                ' Same name-matched typed wrapping as in the deserialization constructor. A table
                ' missing from the payload leaves its field Nothing after InitVars.
                If (Not (ds.Tables("fileInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New fileInfoDataTable(ds.Tables("fileInfo")))
                End If
                If (Not (ds.Tables("UserInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New UserInfoDataTable(ds.Tables("UserInfo")))
                End If
                If (Not (ds.Tables("EventLog")) Is Nothing) Then
                    MyBase.Tables.Add(New EventLogDataTable(ds.Tables("EventLog")))
                End If
                If (Not (ds.Tables("ManifestInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New ManifestInfoDataTable(ds.Tables("ManifestInfo")))
                End If
                If (Not (ds.Tables("FileImage")) Is Nothing) Then
                    MyBase.Tables.Add(New FileImageDataTable(ds.Tables("FileImage")))
                End If
                If (Not (ds.Tables("FilterSet")) Is Nothing) Then
                    MyBase.Tables.Add(New FilterSetDataTable(ds.Tables("FilterSet")))
                End If
                If (Not (ds.Tables("FilterItem")) Is Nothing) Then
                    MyBase.Tables.Add(New FilterItemDataTable(ds.Tables("FilterItem")))
                End If
                If (Not (ds.Tables("WeatherAtLocation")) Is Nothing) Then
                    MyBase.Tables.Add(New WeatherAtLocationDataTable(ds.Tables("WeatherAtLocation")))
                End If
                If (Not (ds.Tables("ZipStation")) Is Nothing) Then
                    MyBase.Tables.Add(New ZipStationDataTable(ds.Tables("ZipStation")))
                End If
                If (Not (ds.Tables("AccountContractLine")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountContractLineDataTable(ds.Tables("AccountContractLine")))
                End If
                If (Not (ds.Tables("AccountCaseList")) Is Nothing) Then
                    MyBase.Tables.Add(New AccountCaseListDataTable(ds.Tables("AccountCaseList")))
                End If
                If (Not (ds.Tables("ZipInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New ZipInfoDataTable(ds.Tables("ZipInfo")))
                End If
                If (Not (ds.Tables("CityInfo")) Is Nothing) Then
                    MyBase.Tables.Add(New CityInfoDataTable(ds.Tables("CityInfo")))
                End If
                ' Dataset-level names and constraint settings come from the payload, replacing the
                ' values set by InitClass.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' preserveChanges False lets incoming values win, and MissingSchemaAction.Add
                ' keeps any columns or tables the typed wrappers lack instead of dropping them.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an inline schema, the XML is read into the tables the constructor
                ' already built, and InitVars then refreshes the fields and each table's own
                ' bindings.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' Writes this DataSet's schema to memory and parses it back, producing an XmlSchema
            ' object for callers such as GetTypedDataSetSchema.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' A Nothing encoding makes XmlTextWriter write UTF-8 without an encoding declaration.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream is rewound because writing left its position at the end, where the reader
            ' would find nothing to parse.
            stream.Position = 0
            ' No validation handler is passed, so a schema error during parsing surfaces as an
            ' exception rather than a callback.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Default overload used after Clone, Merge and schema changes; it also asks each typed
            ' table to initialize itself.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The CType of a failed name lookup yields Nothing, leaving the field empty. A table
            ' with this name that is not a fileInfoDataTable makes the cast throw
            ' InvalidCastException.
            Me.tablefileInfo = CType(MyBase.Tables("fileInfo"),fileInfoDataTable)
            ' InitVars(False) from the binary deserialization path skips this call, so the field
            ' is bound but the table does not initialize itself here.
            If (initTable = true) Then
                ' The Nothing check matters because a rebuilt schema may lack this table, and
                ' calling InitVars on Nothing would throw.
                If (Not (Me.tablefileInfo) Is Nothing) Then
                    Me.tablefileInfo.InitVars
                End If
            End If
            Me.tableUserInfo = CType(MyBase.Tables("UserInfo"),UserInfoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableUserInfo) Is Nothing) Then
                    Me.tableUserInfo.InitVars
                End If
            End If
            Me.tableEventLog = CType(MyBase.Tables("EventLog"),EventLogDataTable)
            If (initTable = true) Then
                If (Not (Me.tableEventLog) Is Nothing) Then
                    Me.tableEventLog.InitVars
                End If
            End If
            Me.tableManifestInfo = CType(MyBase.Tables("ManifestInfo"),ManifestInfoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableManifestInfo) Is Nothing) Then
                    Me.tableManifestInfo.InitVars
                End If
            End If
            Me.tableFileImage = CType(MyBase.Tables("FileImage"),FileImageDataTable)
            If (initTable = true) Then
                If (Not (Me.tableFileImage) Is Nothing) Then
                    Me.tableFileImage.InitVars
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
            Me.tableWeatherAtLocation = CType(MyBase.Tables("WeatherAtLocation"),WeatherAtLocationDataTable)
            If (initTable = true) Then
                If (Not (Me.tableWeatherAtLocation) Is Nothing) Then
                    Me.tableWeatherAtLocation.InitVars
                End If
            End If
            Me.tableZipStation = CType(MyBase.Tables("ZipStation"),ZipStationDataTable)
            If (initTable = true) Then
                If (Not (Me.tableZipStation) Is Nothing) Then
                    Me.tableZipStation.InitVars
                End If
            End If
            Me.tableAccountContractLine = CType(MyBase.Tables("AccountContractLine"),AccountContractLineDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAccountContractLine) Is Nothing) Then
                    Me.tableAccountContractLine.InitVars
                End If
            End If
            Me.tableAccountCaseList = CType(MyBase.Tables("AccountCaseList"),AccountCaseListDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAccountCaseList) Is Nothing) Then
                    Me.tableAccountCaseList.InitVars
                End If
            End If
            Me.tableZipInfo = CType(MyBase.Tables("ZipInfo"),ZipInfoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableZipInfo) Is Nothing) Then
                    Me.tableZipInfo.InitVars
                End If
            End If
            ' Last of the thirteen rebinds. Each lookup is by name and independent of the others,
            ' so the order here need not match InitClass.
            Me.tableCityInfo = CType(MyBase.Tables("CityInfo"),CityInfoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableCityInfo) Is Nothing) Then
                    Me.tableCityInfo.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' These names define the XML root element and target namespace. ReadXmlSerializable
            ' and the deserialization constructor may overwrite them with payload values.
            Me.DataSetName = "SUData"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/SUData.xsd"
            ' Constraints are enforced by default, so rows that break a table's constraints fail
            ' as they are added.
            Me.EnforceConstraints = true
            ' Goes through the overridden property, resetting the field to IncludeSchema each time
            ' InitClass runs, including from InitializeDerivedDataSet.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is created, stored in its field and then added to the base collection.
            ' The add order sets each table's index in Tables, with fileInfo at index 0.
            Me.tablefileInfo = New fileInfoDataTable()
            MyBase.Tables.Add(Me.tablefileInfo)
            Me.tableUserInfo = New UserInfoDataTable()
            MyBase.Tables.Add(Me.tableUserInfo)
            Me.tableEventLog = New EventLogDataTable()
            MyBase.Tables.Add(Me.tableEventLog)
            Me.tableManifestInfo = New ManifestInfoDataTable()
            MyBase.Tables.Add(Me.tableManifestInfo)
            Me.tableFileImage = New FileImageDataTable()
            MyBase.Tables.Add(Me.tableFileImage)
            Me.tableFilterSet = New FilterSetDataTable()
            MyBase.Tables.Add(Me.tableFilterSet)
            Me.tableFilterItem = New FilterItemDataTable()
            MyBase.Tables.Add(Me.tableFilterItem)
            Me.tableWeatherAtLocation = New WeatherAtLocationDataTable()
            MyBase.Tables.Add(Me.tableWeatherAtLocation)
            Me.tableZipStation = New ZipStationDataTable()
            MyBase.Tables.Add(Me.tableZipStation)
            Me.tableAccountContractLine = New AccountContractLineDataTable()
            MyBase.Tables.Add(Me.tableAccountContractLine)
            Me.tableAccountCaseList = New AccountCaseListDataTable()
            MyBase.Tables.Add(Me.tableAccountCaseList)
            Me.tableZipInfo = New ZipInfoDataTable()
            MyBase.Tables.Add(Me.tableZipInfo)
            ' CityInfo is added last, at index 12, completing the thirteen tables that the
            ' accessors and InitVars expect.
            Me.tableCityInfo = New CityInfoDataTable()
            MyBase.Tables.Add(Me.tableCityInfo)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializefileInfo() As Boolean
            ' Returning False keeps the designer from persisting the fileInfo property, because
            ' InitClass rebuilds the table.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeUserInfo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeEventLog() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeManifestInfo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeFileImage() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeFilterSet() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeFilterItem() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeWeatherAtLocation() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeZipStation() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeAccountContractLine() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeAccountCaseList() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeZipInfo() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Function ShouldSerializeCityInfo() As Boolean
            ' Last of the per-table designer checks; like the others it always returns False.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals trigger a rebind. After a table is removed, InitVars sets its field to
            ' Nothing because the name lookup now fails. An added table is not picked up until
            ' InitVars runs again for another reason.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A fresh instance is built only to obtain the default namespace and schema. Any
            ' caller-side changes to another SUData instance are not reflected here.
            Dim ds As SUData = New SUData()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The returned complex type is a sequence holding one wildcard element limited to the
            ' dataset namespace, so XML serialization points to the full schema added to the set
            ' below instead of inlining it.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' Serialized through GetSchemaSerializable, so this matches exactly what an SUData
            ' instance writes.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds schemas for the same target
            ' namespace; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once to s1. Each existing schema in that
                    ' namespace is then written to s2 and compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so leftover bytes from a longer
                        ' earlier schema cannot skew the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first. For example, a 4,000-byte candidate against
                        ' a 3,990-byte existing schema is rejected without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1; the loop body is empty because the condition does
                            ' all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return for a matching schema, so
                    ' both memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema in the namespace is byte-identical. A different
            ' schema under the same namespace is kept, and this one is added beside it.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class fileInfoDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields for the fileInfo table; each holds one DataColumn reference in this
            ''' table.
            ''' </summary>
            Private columnfn As System.Data.DataColumn
            
            Private columnsize As System.Data.DataColumn
            
            Private columnhash As System.Data.DataColumn
            
            Private columngetFile As System.Data.DataColumn
            
            Private columncreated As System.Data.DataColumn
            
            Private columnupdated As System.Data.DataColumn
            
            Private columnversion As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must be "fileInfo" because SUData.InitVars and the
                ' deserialization paths find this table by that exact name.
                Me.TableName = "fileInfo"
                Me.BeginInit
                ' Column setup runs inside BeginInit and EndInit, matching how the DataSet
                ' constructor builds its tables.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Typed row events for this table; each uses fileInfoRowChangeEventHandler so handlers
            ''' receive fileInfo-specific arguments.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fileInfoRowChanging As fileInfoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fileInfoRowChanged As fileInfoRowChangeEventHandler
            
            ''' <summary>
            ''' The deleting and deleted pair mirrors the changing and changed pair above, using the
            ''' same handler type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fileInfoRowDeleting As fileInfoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event fileInfoRowDeleted As fileInfoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
