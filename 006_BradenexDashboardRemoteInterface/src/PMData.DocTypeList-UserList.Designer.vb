Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocTypeListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocTypeKey As Global.System.Data.DataColumn
        
        Private columnDocType As Global.System.Data.DataColumn
        
        Private columnSiteName As Global.System.Data.DataColumn
        
        Private columnProduct As Global.System.Data.DataColumn
        
        Private columnOnDashboard As Global.System.Data.DataColumn
        
        Private columnOpenVia As Global.System.Data.DataColumn
        
        Private columnCheckCompliance As Global.System.Data.DataColumn
        
        Private columnProjectDashboard As Global.System.Data.DataColumn
        
        Private columnNewFromDashboard As Global.System.Data.DataColumn
        
        Private columnPlanRoom As Global.System.Data.DataColumn
        
        Private columnCloudSync As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnSiteActive As Global.System.Data.DataColumn
        
        Private columnParentType As Global.System.Data.DataColumn
        
        Private columnUseItemRegister As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        Private columnEmailSubjID As Global.System.Data.DataColumn
        
        Private columnDirectInboundMode As Global.System.Data.DataColumn
        
        Private columnItemAttachments As Global.System.Data.DataColumn
        
        Private columnLimitWebRouting As Global.System.Data.DataColumn
        
        Private columnMobileAttViaEml As Global.System.Data.DataColumn
        
        Private columnProjectIsOptional As Global.System.Data.DataColumn
        
        Private columnCreateFromParent As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeListRowChanging As DocTypeListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeListRowChanged As DocTypeListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeListRowDeleting As DocTypeListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocTypeListRowDeleted As DocTypeListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocTypeListRow(ByVal row As DocTypeListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocTypeListRow( _
                    ByVal DocTypeKey As System.Guid,  _
                    ByVal DocType As String,  _
                    ByVal SiteName As String,  _
                    ByVal Product As String,  _
                    ByVal OnDashboard As String,  _
                    ByVal OpenVia As String,  _
                    ByVal CheckCompliance As Boolean,  _
                    ByVal ProjectDashboard As Boolean,  _
                    ByVal NewFromDashboard As Boolean,  _
                    ByVal PlanRoom As Boolean,  _
                    ByVal CloudSync As Boolean,  _
                    ByVal Active As Boolean,  _
                    ByVal SiteActive As Boolean,  _
                    ByVal ParentType As System.Guid,  _
                    ByVal UseItemRegister As Boolean,  _
                    ByVal UpdateTS() As Byte,  _
                    ByVal EmailSubjID As String,  _
                    ByVal DirectInboundMode As String,  _
                    ByVal ItemAttachments As Boolean,  _
                    ByVal LimitWebRouting As Boolean,  _
                    ByVal MobileAttViaEml As Boolean,  _
                    ByVal ProjectIsOptional As Boolean,  _
                    ByVal CreateFromParent As Boolean) As DocTypeListRow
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
            Return New DocTypeListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocTypeKey = MyBase.Columns("DocTypeKey")
            Me.columnDocType = MyBase.Columns("DocType")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnProduct = MyBase.Columns("Product")
            Me.columnOnDashboard = MyBase.Columns("OnDashboard")
            Me.columnOpenVia = MyBase.Columns("OpenVia")
            Me.columnCheckCompliance = MyBase.Columns("CheckCompliance")
            Me.columnProjectDashboard = MyBase.Columns("ProjectDashboard")
            Me.columnNewFromDashboard = MyBase.Columns("NewFromDashboard")
            Me.columnPlanRoom = MyBase.Columns("PlanRoom")
            Me.columnCloudSync = MyBase.Columns("CloudSync")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnSiteActive = MyBase.Columns("SiteActive")
            Me.columnParentType = MyBase.Columns("ParentType")
            Me.columnUseItemRegister = MyBase.Columns("UseItemRegister")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnEmailSubjID = MyBase.Columns("EmailSubjID")
            Me.columnDirectInboundMode = MyBase.Columns("DirectInboundMode")
            Me.columnItemAttachments = MyBase.Columns("ItemAttachments")
            Me.columnLimitWebRouting = MyBase.Columns("LimitWebRouting")
            Me.columnMobileAttViaEml = MyBase.Columns("MobileAttViaEml")
            Me.columnProjectIsOptional = MyBase.Columns("ProjectIsOptional")
            Me.columnCreateFromParent = MyBase.Columns("CreateFromParent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocTypeKey = New Global.System.Data.DataColumn("DocTypeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeKey)
            Me.columnDocType = New Global.System.Data.DataColumn("DocType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocType)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnProduct = New Global.System.Data.DataColumn("Product", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct)
            Me.columnOnDashboard = New Global.System.Data.DataColumn("OnDashboard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnDashboard)
            Me.columnOpenVia = New Global.System.Data.DataColumn("OpenVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenVia)
            Me.columnCheckCompliance = New Global.System.Data.DataColumn("CheckCompliance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckCompliance)
            Me.columnProjectDashboard = New Global.System.Data.DataColumn("ProjectDashboard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDashboard)
            Me.columnNewFromDashboard = New Global.System.Data.DataColumn("NewFromDashboard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewFromDashboard)
            Me.columnPlanRoom = New Global.System.Data.DataColumn("PlanRoom", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanRoom)
            Me.columnCloudSync = New Global.System.Data.DataColumn("CloudSync", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudSync)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnSiteActive = New Global.System.Data.DataColumn("SiteActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteActive)
            Me.columnParentType = New Global.System.Data.DataColumn("ParentType", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentType)
            Me.columnUseItemRegister = New Global.System.Data.DataColumn("UseItemRegister", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseItemRegister)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnEmailSubjID = New Global.System.Data.DataColumn("EmailSubjID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailSubjID)
            Me.columnDirectInboundMode = New Global.System.Data.DataColumn("DirectInboundMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectInboundMode)
            Me.columnItemAttachments = New Global.System.Data.DataColumn("ItemAttachments", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAttachments)
            Me.columnLimitWebRouting = New Global.System.Data.DataColumn("LimitWebRouting", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitWebRouting)
            Me.columnMobileAttViaEml = New Global.System.Data.DataColumn("MobileAttViaEml", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileAttViaEml)
            Me.columnProjectIsOptional = New Global.System.Data.DataColumn("ProjectIsOptional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectIsOptional)
            Me.columnCreateFromParent = New Global.System.Data.DataColumn("CreateFromParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateFromParent)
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
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PMData = New PMData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocTypeListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class UserListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUserKey As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnSortName As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnUsePhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnsfUser As Global.System.Data.DataColumn
        
        Private columnContactType As Global.System.Data.DataColumn
        
        Private columnContactFlags As Global.System.Data.DataColumn
        
        Private columnExternalID As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnCSIList As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnOkToDelete As Global.System.Data.DataColumn
        
        Private columnIsXTS As Global.System.Data.DataColumn
        
        Private columnXTSBlockIn As Global.System.Data.DataColumn
        
        Private columnXTSBlockOut As Global.System.Data.DataColumn
        
        Private columnIsPrimary As Global.System.Data.DataColumn
        
        Private columnTDKeyMapKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserList"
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
        Public ReadOnly Property UserKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sfUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsfUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactFlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExternalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CSIListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSIList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
    End Class
    
End Class
