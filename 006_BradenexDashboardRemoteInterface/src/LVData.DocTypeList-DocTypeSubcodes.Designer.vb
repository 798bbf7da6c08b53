Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocTypeListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocTypeListRow(ByVal DocTypeKey As System.Guid, ByVal DocType As String, ByVal SiteName As String, ByVal Product As String, ByVal OnDashboard As String, ByVal OpenVia As String, ByVal CheckCompliance As Boolean, ByVal ProjectDashboard As Boolean, ByVal NewFromDashboard As Boolean, ByVal PlanRoom As Boolean, ByVal CloudSync As Boolean, ByVal Active As Boolean, ByVal SiteActive As Boolean, ByVal ParentType As System.Guid, ByVal UseItemRegister As Boolean, ByVal UpdateTS() As Byte, ByVal EmailSubjID As String, ByVal DirectInboundMode As String, ByVal ItemAttachments As Boolean, ByVal LimitWebRouting As Boolean, ByVal MobileAttViaEml As Boolean, ByVal ProjectIsOptional As Boolean, ByVal CreateFromParent As Boolean) As DocTypeListRow
            Dim rowDocTypeListRow As DocTypeListRow = CType(Me.NewRow,DocTypeListRow)
            Dim columnValuesArray() As Object = New Object() {DocTypeKey, DocType, SiteName, Product, OnDashboard, OpenVia, CheckCompliance, ProjectDashboard, NewFromDashboard, PlanRoom, CloudSync, Active, SiteActive, ParentType, UseItemRegister, UpdateTS, EmailSubjID, DirectInboundMode, ItemAttachments, LimitWebRouting, MobileAttViaEml, ProjectIsOptional, CreateFromParent}
            rowDocTypeListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocTypeListRow)
            Return rowDocTypeListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocTypeKey(ByVal DocTypeKey As System.Guid) As DocTypeListRow
            Return CType(Me.Rows.Find(New Object() {DocTypeKey}),DocTypeListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocTypeListDataTable = CType(MyBase.Clone,DocTypeListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocTypeListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocTypeKey = Me.Columns("DocTypeKey")
            Me.columnDocType = Me.Columns("DocType")
            Me.columnSiteName = Me.Columns("SiteName")
            Me.columnProduct = Me.Columns("Product")
            Me.columnOnDashboard = Me.Columns("OnDashboard")
            Me.columnOpenVia = Me.Columns("OpenVia")
            Me.columnCheckCompliance = Me.Columns("CheckCompliance")
            Me.columnProjectDashboard = Me.Columns("ProjectDashboard")
            Me.columnNewFromDashboard = Me.Columns("NewFromDashboard")
            Me.columnPlanRoom = Me.Columns("PlanRoom")
            Me.columnCloudSync = Me.Columns("CloudSync")
            Me.columnActive = Me.Columns("Active")
            Me.columnSiteActive = Me.Columns("SiteActive")
            Me.columnParentType = Me.Columns("ParentType")
            Me.columnUseItemRegister = Me.Columns("UseItemRegister")
            Me.columnUpdateTS = Me.Columns("UpdateTS")
            Me.columnEmailSubjID = Me.Columns("EmailSubjID")
            Me.columnDirectInboundMode = Me.Columns("DirectInboundMode")
            Me.columnItemAttachments = Me.Columns("ItemAttachments")
            Me.columnLimitWebRouting = Me.Columns("LimitWebRouting")
            Me.columnMobileAttViaEml = Me.Columns("MobileAttViaEml")
            Me.columnProjectIsOptional = Me.Columns("ProjectIsOptional")
            Me.columnCreateFromParent = Me.Columns("CreateFromParent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocTypeKey = New Global.System.Data.DataColumn("DocTypeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDocTypeKey)
            Me.columnDocType = New Global.System.Data.DataColumn("DocType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDocType)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSiteName)
            Me.columnProduct = New Global.System.Data.DataColumn("Product", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProduct)
            Me.columnOnDashboard = New Global.System.Data.DataColumn("OnDashboard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOnDashboard)
            Me.columnOpenVia = New Global.System.Data.DataColumn("OpenVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOpenVia)
            Me.columnCheckCompliance = New Global.System.Data.DataColumn("CheckCompliance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCheckCompliance)
            Me.columnProjectDashboard = New Global.System.Data.DataColumn("ProjectDashboard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProjectDashboard)
            Me.columnNewFromDashboard = New Global.System.Data.DataColumn("NewFromDashboard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNewFromDashboard)
            Me.columnPlanRoom = New Global.System.Data.DataColumn("PlanRoom", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPlanRoom)
            Me.columnCloudSync = New Global.System.Data.DataColumn("CloudSync", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCloudSync)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnActive)
            Me.columnSiteActive = New Global.System.Data.DataColumn("SiteActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSiteActive)
            Me.columnParentType = New Global.System.Data.DataColumn("ParentType", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnParentType)
            Me.columnUseItemRegister = New Global.System.Data.DataColumn("UseItemRegister", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUseItemRegister)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUpdateTS)
            Me.columnEmailSubjID = New Global.System.Data.DataColumn("EmailSubjID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEmailSubjID)
            Me.columnDirectInboundMode = New Global.System.Data.DataColumn("DirectInboundMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDirectInboundMode)
            Me.columnItemAttachments = New Global.System.Data.DataColumn("ItemAttachments", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnItemAttachments)
            Me.columnLimitWebRouting = New Global.System.Data.DataColumn("LimitWebRouting", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLimitWebRouting)
            Me.columnMobileAttViaEml = New Global.System.Data.DataColumn("MobileAttViaEml", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMobileAttViaEml)
            Me.columnProjectIsOptional = New Global.System.Data.DataColumn("ProjectIsOptional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProjectIsOptional)
            Me.columnCreateFromParent = New Global.System.Data.DataColumn("CreateFromParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCreateFromParent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PKDocType", New Global.System.Data.DataColumn() {Me.columnDocTypeKey}, true))
            Me.columnDocTypeKey.AllowDBNull = false
            Me.columnDocTypeKey.Unique = true
            Me.columnDocType.AllowDBNull = false
            Me.columnProduct.AllowDBNull = false
            Me.columnOnDashboard.AllowDBNull = false
            Me.columnOnDashboard.Caption = "On Dashboard"
            Me.columnOnDashboard.MaxLength = 2
            Me.columnCheckCompliance.AllowDBNull = false
            Me.columnPlanRoom.AllowDBNull = false
            Me.columnPlanRoom.DefaultValue = false
            Me.columnCloudSync.AllowDBNull = false
            Me.columnCloudSync.DefaultValue = false
            Me.columnActive.AllowDBNull = false
            Me.columnSiteActive.AllowDBNull = false
            Me.columnUseItemRegister.AllowDBNull = false
            Me.columnUseItemRegister.ReadOnly = true
            Me.columnUseItemRegister.Caption = "Uses Register"
            Me.columnUpdateTS.ReadOnly = true
            Me.columnEmailSubjID.ReadOnly = true
            Me.columnEmailSubjID.MaxLength = 12
            Me.columnDirectInboundMode.AllowDBNull = false
            Me.columnDirectInboundMode.ReadOnly = true
            Me.columnDirectInboundMode.MaxLength = 12
            Me.columnItemAttachments.AllowDBNull = false
            Me.columnItemAttachments.ReadOnly = true
            Me.columnLimitWebRouting.AllowDBNull = false
            Me.columnLimitWebRouting.ReadOnly = true
            Me.columnMobileAttViaEml.AllowDBNull = false
            Me.columnMobileAttViaEml.ReadOnly = true
            Me.columnProjectIsOptional.AllowDBNull = false
            Me.columnProjectIsOptional.ReadOnly = true
            Me.columnCreateFromParent.AllowDBNull = false
            Me.columnCreateFromParent.ReadOnly = true
            Me.columnCreateFromParent.Caption = "ProjectIsOptional"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocTypeListRow() As DocTypeListRow
            Return CType(Me.NewRow,DocTypeListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocTypeListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocTypeListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocTypeListRowChangedEvent) Is Nothing) Then
                RaiseEvent DocTypeListRowChanged(Me, New DocTypeListRowChangeEvent(CType(e.Row,DocTypeListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocTypeListRowChangingEvent) Is Nothing) Then
                RaiseEvent DocTypeListRowChanging(Me, New DocTypeListRowChangeEvent(CType(e.Row,DocTypeListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocTypeListRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocTypeListRowDeleted(Me, New DocTypeListRowChangeEvent(CType(e.Row,DocTypeListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocTypeListRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocTypeListRowDeleting(Me, New DocTypeListRowChangeEvent(CType(e.Row,DocTypeListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocTypeListRow(ByVal row As DocTypeListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocTypeListDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DocTypeSubcodesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocSubtypeKey As Global.System.Data.DataColumn
        
        Private columnDocTypeKey As Global.System.Data.DataColumn
        
        Private columnSetName As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnNextSet As Global.System.Data.DataColumn
        
        Private columnCodeFlag As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocTypeSubcodes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocSubtypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocSubtypeKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTypeKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NextSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocTypeSubcodesRow
            Get
                Return CType(Me.Rows(index),DocTypeSubcodesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeSubcodesRowChanging As DocTypeSubcodesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeSubcodesRowChanged As DocTypeSubcodesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeSubcodesRowDeleting As DocTypeSubcodesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeSubcodesRowDeleted As DocTypeSubcodesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocTypeSubcodesRow(ByVal row As DocTypeSubcodesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
