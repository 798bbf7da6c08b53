Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class DocComplianceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnComplianceItemKey As DataColumn

        Private columnDocMasterKey As DataColumn

        Private columnComplianceTypeKey As DataColumn

        Private columnLastReleasedBy As DataColumn

        Private columnNotificationDocKey As DataColumn

        Private columnDescription As DataColumn

        Private columnCarrier As DataColumn

        Private columnLastReason As DataColumn

        Private columnRecurs As DataColumn

        Private columnPayControl As DataColumn

        Private columnCertificateReqd As DataColumn

        Private columnComplied As DataColumn

        Private columnAlerts As DataColumn

        Private columnActive As DataColumn

        Private columnLeadDays As DataColumn

        Private columnAmount As DataColumn

        Private columnEffective As DataColumn

        Private columnExpiration As DataColumn

        Private columnRequiredBy As DataColumn

        Private columnReleased As DataColumn

        Private columnReceived As DataColumn

        Private columnLastAlertWas As DataColumn

        Private columnNextAlertAfter As DataColumn

        Private columnUpdateTS As DataColumn

        Private columnIsRequired As DataColumn

        Private columnComplianceName As DataColumn

        Private columnAutoControl As DataColumn

        Private columnAllowDescription As DataColumn

        Private columnAllowCarrier As DataColumn

        Private columnAllowProof As DataColumn

        Private columnAllowAmount As DataColumn

        Private columnAllowEffective As DataColumn

        Private columnAllowExpiration As DataColumn

        Private columnAllowLeadDays As DataColumn

        Private columnAllowRecurs As DataColumn

        Private columnAllowMultiple As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceivedColumn() As DataColumn
            Get
                Return Me.columnReceived
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastAlertWasColumn() As DataColumn
            Get
                Return Me.columnLastAlertWas
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NextAlertAfterColumn() As DataColumn
            Get
                Return Me.columnNextAlertAfter
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsRequiredColumn() As DataColumn
            Get
                Return Me.columnIsRequired
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComplianceNameColumn() As DataColumn
            Get
                Return Me.columnComplianceName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoControlColumn() As DataColumn
            Get
                Return Me.columnAutoControl
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowDescriptionColumn() As DataColumn
            Get
                Return Me.columnAllowDescription
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowCarrierColumn() As DataColumn
            Get
                Return Me.columnAllowCarrier
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowProofColumn() As DataColumn
            Get
                Return Me.columnAllowProof
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowAmountColumn() As DataColumn
            Get
                Return Me.columnAllowAmount
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowEffectiveColumn() As DataColumn
            Get
                Return Me.columnAllowEffective
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowExpirationColumn() As DataColumn
            Get
                Return Me.columnAllowExpiration
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowLeadDaysColumn() As DataColumn
            Get
                Return Me.columnAllowLeadDays
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowRecursColumn() As DataColumn
            Get
                Return Me.columnAllowRecurs
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowMultipleColumn() As DataColumn
            Get
                Return Me.columnAllowMultiple
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As DocComplianceRow
            Get
                Return CType(Me.Rows(index),DocComplianceRow)
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocComplianceRowChanging As DocComplianceRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocComplianceRowChanged As DocComplianceRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocComplianceRowDeleting As DocComplianceRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocComplianceRowDeleted As DocComplianceRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocComplianceRow(ByVal row As DocComplianceRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocComplianceRow( _
                    ByVal ComplianceItemKey As System.Guid,  _
                    ByVal parentDocMasterDetailRowByDocMasterDetailDocCompliance As DocMasterDetailRow,  _
                    ByVal ComplianceTypeKey As System.Guid,  _
                    ByVal LastReleasedBy As System.Guid,  _
                    ByVal NotificationDocKey As System.Guid,  _
                    ByVal Description As String,  _
                    ByVal Carrier As String,  _
                    ByVal LastReason As String,  _
                    ByVal Recurs As String,  _
                    ByVal PayControl As String,  _
                    ByVal CertificateReqd As Boolean,  _
                    ByVal Complied As Boolean,  _
                    ByVal Alerts As Boolean,  _
                    ByVal Active As Boolean,  _
                    ByVal LeadDays As Short,  _
                    ByVal Amount As Decimal,  _
                    ByVal Effective As Date,  _
                    ByVal Expiration As Date,  _
                    ByVal RequiredBy As Date,  _
                    ByVal Released As Date,  _
                    ByVal Received As Date,  _
                    ByVal LastAlertWas As Date,  _
                    ByVal NextAlertAfter As Date,  _
                    ByVal UpdateTS As Byte(),  _
                    ByVal IsRequired As Boolean,  _
                    ByVal ComplianceName As String,  _
                    ByVal AutoControl As Boolean,  _
                    ByVal AllowDescription As Boolean,  _
                    ByVal AllowCarrier As Boolean,  _
                    ByVal AllowProof As Boolean,  _
                    ByVal AllowAmount As Boolean,  _
                    ByVal AllowEffective As Boolean,  _
                    ByVal AllowExpiration As Boolean,  _
                    ByVal AllowLeadDays As Boolean,  _
                    ByVal AllowRecurs As Boolean,  _
                    ByVal AllowMultiple As Boolean) As DocComplianceRow
            Dim rowDocComplianceRow As DocComplianceRow = CType(Me.NewRow,DocComplianceRow)
            Dim columnValuesArray() As Object = New Object() {ComplianceItemKey, Nothing, ComplianceTypeKey, LastReleasedBy, NotificationDocKey, Description, Carrier, LastReason, Recurs, PayControl, CertificateReqd, Complied, Alerts, Active, LeadDays, Amount, Effective, Expiration, RequiredBy, Released, Received, LastAlertWas, NextAlertAfter, UpdateTS, IsRequired, ComplianceName, AutoControl, AllowDescription, AllowCarrier, AllowProof, AllowAmount, AllowEffective, AllowExpiration, AllowLeadDays, AllowRecurs, AllowMultiple}
            If (Not (parentDocMasterDetailRowByDocMasterDetailDocCompliance) Is Nothing) Then
                columnValuesArray(1) = parentDocMasterDetailRowByDocMasterDetailDocCompliance(0)
            End If
            rowDocComplianceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocComplianceRow)
            Return rowDocComplianceRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByComplianceItemKey(ByVal ComplianceItemKey As System.Guid) As DocComplianceRow
            Return CType(Me.Rows.Find(New Object() {ComplianceItemKey}),DocComplianceRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As DocComplianceDataTable = CType(MyBase.Clone,DocComplianceDataTable)
            cln.InitVars
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New DocComplianceDataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnComplianceItemKey = MyBase.Columns("ComplianceItemKey")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnComplianceTypeKey = MyBase.Columns("ComplianceTypeKey")
            Me.columnLastReleasedBy = MyBase.Columns("LastReleasedBy")
            Me.columnNotificationDocKey = MyBase.Columns("NotificationDocKey")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCarrier = MyBase.Columns("Carrier")
            Me.columnLastReason = MyBase.Columns("LastReason")
            Me.columnRecurs = MyBase.Columns("Recurs")
            Me.columnPayControl = MyBase.Columns("PayControl")
            Me.columnCertificateReqd = MyBase.Columns("CertificateReqd")
            Me.columnComplied = MyBase.Columns("Complied")
            Me.columnAlerts = MyBase.Columns("Alerts")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnLeadDays = MyBase.Columns("LeadDays")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnEffective = MyBase.Columns("Effective")
            Me.columnExpiration = MyBase.Columns("Expiration")
            Me.columnRequiredBy = MyBase.Columns("RequiredBy")
            Me.columnReleased = MyBase.Columns("Released")
            Me.columnReceived = MyBase.Columns("Received")
            Me.columnLastAlertWas = MyBase.Columns("LastAlertWas")
            Me.columnNextAlertAfter = MyBase.Columns("NextAlertAfter")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnIsRequired = MyBase.Columns("IsRequired")
            Me.columnComplianceName = MyBase.Columns("ComplianceName")
            Me.columnAutoControl = MyBase.Columns("AutoControl")
            Me.columnAllowDescription = MyBase.Columns("AllowDescription")
            Me.columnAllowCarrier = MyBase.Columns("AllowCarrier")
            Me.columnAllowProof = MyBase.Columns("AllowProof")
            Me.columnAllowAmount = MyBase.Columns("AllowAmount")
            Me.columnAllowEffective = MyBase.Columns("AllowEffective")
            Me.columnAllowExpiration = MyBase.Columns("AllowExpiration")
            Me.columnAllowLeadDays = MyBase.Columns("AllowLeadDays")
            Me.columnAllowRecurs = MyBase.Columns("AllowRecurs")
            Me.columnAllowMultiple = MyBase.Columns("AllowMultiple")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnComplianceItemKey = New DataColumn("ComplianceItemKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceItemKey)
            Me.columnDocMasterKey = New DataColumn("DocMasterKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnComplianceTypeKey = New DataColumn("ComplianceTypeKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceTypeKey)
            Me.columnLastReleasedBy = New DataColumn("LastReleasedBy", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastReleasedBy)
            Me.columnNotificationDocKey = New DataColumn("NotificationDocKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificationDocKey)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCarrier = New DataColumn("Carrier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier)
            Me.columnLastReason = New DataColumn("LastReason", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastReason)
            Me.columnRecurs = New DataColumn("Recurs", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurs)
            Me.columnPayControl = New DataColumn("PayControl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayControl)
            Me.columnCertificateReqd = New DataColumn("CertificateReqd", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificateReqd)
            Me.columnComplied = New DataColumn("Complied", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplied)
            Me.columnAlerts = New DataColumn("Alerts", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlerts)
            Me.columnActive = New DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnLeadDays = New DataColumn("LeadDays", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeadDays)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnEffective = New DataColumn("Effective", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffective)
            Me.columnExpiration = New DataColumn("Expiration", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiration)
            Me.columnRequiredBy = New DataColumn("RequiredBy", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequiredBy)
            Me.columnReleased = New DataColumn("Released", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleased)
            Me.columnReceived = New DataColumn("Received", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceived)
            Me.columnLastAlertWas = New DataColumn("LastAlertWas", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlertWas)
            Me.columnNextAlertAfter = New DataColumn("NextAlertAfter", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextAlertAfter)
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnIsRequired = New DataColumn("IsRequired", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequired)
            Me.columnComplianceName = New DataColumn("ComplianceName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceName)
            Me.columnAutoControl = New DataColumn("AutoControl", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoControl)
            Me.columnAllowDescription = New DataColumn("AllowDescription", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowDescription)
            Me.columnAllowCarrier = New DataColumn("AllowCarrier", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowCarrier)
            Me.columnAllowProof = New DataColumn("AllowProof", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowProof)
            Me.columnAllowAmount = New DataColumn("AllowAmount", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowAmount)
            Me.columnAllowEffective = New DataColumn("AllowEffective", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowEffective)
            Me.columnAllowExpiration = New DataColumn("AllowExpiration", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowExpiration)
            Me.columnAllowLeadDays = New DataColumn("AllowLeadDays", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowLeadDays)
            Me.columnAllowRecurs = New DataColumn("AllowRecurs", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowRecurs)
            Me.columnAllowMultiple = New DataColumn("AllowMultiple", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowMultiple)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnComplianceItemKey}, true))
            Me.columnComplianceItemKey.AllowDBNull = false
            Me.columnComplianceItemKey.Unique = true
            Me.columnDocMasterKey.AllowDBNull = false
            Me.columnComplianceTypeKey.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnCarrier.AllowDBNull = false
            Me.columnLastReason.AllowDBNull = false
            Me.columnRecurs.AllowDBNull = false
            Me.columnPayControl.AllowDBNull = false
            Me.columnCertificateReqd.AllowDBNull = false
            Me.columnComplied.AllowDBNull = false
            Me.columnAlerts.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            Me.columnLeadDays.AllowDBNull = false
            Me.columnNextAlertAfter.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
            Me.columnIsRequired.AllowDBNull = false
            Me.columnIsRequired.ReadOnly = true
            Me.columnComplianceName.AllowDBNull = false
            Me.columnComplianceName.ReadOnly = true
            Me.columnAutoControl.AllowDBNull = false
            Me.columnAutoControl.ReadOnly = true
            Me.columnAllowDescription.AllowDBNull = false
            Me.columnAllowDescription.ReadOnly = true
            Me.columnAllowCarrier.AllowDBNull = false
            Me.columnAllowCarrier.ReadOnly = true
            Me.columnAllowProof.AllowDBNull = false
            Me.columnAllowProof.ReadOnly = true
            Me.columnAllowAmount.AllowDBNull = false
            Me.columnAllowAmount.ReadOnly = true
            Me.columnAllowEffective.AllowDBNull = false
            Me.columnAllowEffective.ReadOnly = true
            Me.columnAllowExpiration.AllowDBNull = false
            Me.columnAllowExpiration.ReadOnly = true
            Me.columnAllowLeadDays.AllowDBNull = false
            Me.columnAllowLeadDays.ReadOnly = true
            Me.columnAllowRecurs.AllowDBNull = false
            Me.columnAllowRecurs.ReadOnly = true
            Me.columnAllowMultiple.AllowDBNull = false
            Me.columnAllowMultiple.ReadOnly = true
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocComplianceRow() As DocComplianceRow
            Return CType(Me.NewRow,DocComplianceRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New DocComplianceRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(DocComplianceRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocComplianceRowChanged(Me, New DocComplianceRowChangeEvent(CType(e.Row,DocComplianceRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocComplianceRowChanging(Me, New DocComplianceRowChangeEvent(CType(e.Row,DocComplianceRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocComplianceRowDeleted(Me, New DocComplianceRowChangeEvent(CType(e.Row,DocComplianceRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocComplianceRowDeleting(Me, New DocComplianceRowChangeEvent(CType(e.Row,DocComplianceRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocComplianceRow(ByVal row As DocComplianceRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
