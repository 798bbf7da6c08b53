Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml

Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class DocSessionSummaryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocSessionSummaryRowChangingEvent) Is Nothing) Then
                RaiseEvent DocSessionSummaryRowChanging(Me, New DocSessionSummaryRowChangeEvent(CType(e.Row,DocSessionSummaryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocSessionSummaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocSessionSummaryRowDeleted(Me, New DocSessionSummaryRowChangeEvent(CType(e.Row,DocSessionSummaryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocSessionSummaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocSessionSummaryRowDeleting(Me, New DocSessionSummaryRowChangeEvent(CType(e.Row,DocSessionSummaryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocSessionSummaryRow(ByVal row As DocSessionSummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PMData = New PMData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocSessionSummaryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CODE_ASOFRow
        Inherits DataRow
        
        Private tableCODE_ASOF As CODE_ASOFDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableCODE_ASOF = CType(Me.Table,CODE_ASOFDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AsOfTimeStamp() As Byte()
            Get
                Return CType(Me(Me.tableCODE_ASOF.AsOfTimeStampColumn),Byte())
            End Get
            Set
                Me(Me.tableCODE_ASOF.AsOfTimeStampColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AsOf() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCODE_ASOF.AsOfColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AsOf' in table 'CODE_ASOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODE_ASOF.AsOfColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastPublishedVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCODE_ASOF.LastPublishedVersionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastPublishedVersion' in table 'CODE_ASOF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCODE_ASOF.LastPublishedVersionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAsOfNull() As Boolean
            Return Me.IsNull(Me.tableCODE_ASOF.AsOfColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAsOfNull()
            Me(Me.tableCODE_ASOF.AsOfColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastPublishedVersionNull() As Boolean
            Return Me.IsNull(Me.tableCODE_ASOF.LastPublishedVersionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastPublishedVersionNull()
            Me(Me.tableCODE_ASOF.LastPublishedVersionColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocTypeListRow
        Inherits DataRow
        
        Private tableDocTypeList As DocTypeListDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocTypeList = CType(Me.Table,DocTypeListDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocTypeKey() As System.Guid
            Get
                Dim value As Object = Me(Me.tableDocTypeList.DocTypeKeyColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocTypeList.DocTypeKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocType() As String
            Get
                Return CType(Me(Me.tableDocTypeList.DocTypeColumn),String)
            End Get
            Set
                Me(Me.tableDocTypeList.DocTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocTypeList.SiteNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SiteName' in table 'DocTypeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocTypeList.SiteNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Product() As String
            Get
                Return CType(Me(Me.tableDocTypeList.ProductColumn),String)
            End Get
            Set
                Me(Me.tableDocTypeList.ProductColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnDashboard() As String
            Get
                Return CType(Me(Me.tableDocTypeList.OnDashboardColumn),String)
            End Get
            Set
                Me(Me.tableDocTypeList.OnDashboardColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenVia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocTypeList.OpenViaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OpenVia' in table 'DocTypeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocTypeList.OpenViaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckCompliance() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.CheckComplianceColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.CheckComplianceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectDashboard() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocTypeList.ProjectDashboardColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProjectDashboard' in table 'DocTypeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocTypeList.ProjectDashboardColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NewFromDashboard() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocTypeList.NewFromDashboardColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewFromDashboard' in table 'DocTypeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocTypeList.NewFromDashboardColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanRoom() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.PlanRoomColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.PlanRoomColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloudSync() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.CloudSyncColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.CloudSyncColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.ActiveColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteActive() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.SiteActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.SiteActiveColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentType() As System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocTypeList.ParentTypeColumn)
                    If (value Is Nothing) Then
                        Return New System.Guid()
                    Else
                        Return CType(value,System.Guid)
                    End If
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ParentType' in table 'DocTypeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocTypeList.ParentTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseItemRegister() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.UseItemRegisterColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.UseItemRegisterColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocTypeList.UpdateTSColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UpdateTS' in table 'DocTypeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocTypeList.UpdateTSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailSubjID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocTypeList.EmailSubjIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EmailSubjID' in table 'DocTypeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocTypeList.EmailSubjIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DirectInboundMode() As String
            Get
                Return CType(Me(Me.tableDocTypeList.DirectInboundModeColumn),String)
            End Get
            Set
                Me(Me.tableDocTypeList.DirectInboundModeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemAttachments() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.ItemAttachmentsColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.ItemAttachmentsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitWebRouting() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.LimitWebRoutingColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.LimitWebRoutingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MobileAttViaEml() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.MobileAttViaEmlColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.MobileAttViaEmlColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectIsOptional() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.ProjectIsOptionalColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.ProjectIsOptionalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateFromParent() As Boolean
            Get
                Return CType(Me(Me.tableDocTypeList.CreateFromParentColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocTypeList.CreateFromParentColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tableDocTypeList.SiteNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSiteNameNull()
            Me(Me.tableDocTypeList.SiteNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpenViaNull() As Boolean
            Return Me.IsNull(Me.tableDocTypeList.OpenViaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpenViaNull()
            Me(Me.tableDocTypeList.OpenViaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectDashboardNull() As Boolean
            Return Me.IsNull(Me.tableDocTypeList.ProjectDashboardColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectDashboardNull()
            Me(Me.tableDocTypeList.ProjectDashboardColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNewFromDashboardNull() As Boolean
            Return Me.IsNull(Me.tableDocTypeList.NewFromDashboardColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNewFromDashboardNull()
            Me(Me.tableDocTypeList.NewFromDashboardColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentTypeNull() As Boolean
            Return Me.IsNull(Me.tableDocTypeList.ParentTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentTypeNull()
            Me(Me.tableDocTypeList.ParentTypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocTypeList.UpdateTSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocTypeList.UpdateTSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailSubjIDNull() As Boolean
            Return Me.IsNull(Me.tableDocTypeList.EmailSubjIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailSubjIDNull()
            Me(Me.tableDocTypeList.EmailSubjIDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UserListRow
        Inherits DataRow
        
        Private tableUserList As UserListDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserList = CType(Me.Table,UserListDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As System.Guid
            Get
                Dim value As Object = Me(Me.tableUserList.UserKeyColumn)
                If (value Is Nothing) Then
                    Return New System.Guid()
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableUserList.UserKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tableUserList.UserNameColumn),String)
            End Get
            Set
                Me(Me.tableUserList.UserNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserList.SortNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SortName' in table 'UserList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserList.SortNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
