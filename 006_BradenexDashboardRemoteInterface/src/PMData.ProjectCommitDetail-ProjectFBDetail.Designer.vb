Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectCommitDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnacct = New Global.System.Data.DataColumn("acct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacct)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnBaseCuryId = New Global.System.Data.DataColumn("BaseCuryId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCuryId)
            Me.columnbatch_id = New Global.System.Data.DataColumn("batch_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbatch_id)
            Me.columnbatch_type = New Global.System.Data.DataColumn("batch_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbatch_type)
            Me.columnbill_batch_id = New Global.System.Data.DataColumn("bill_batch_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbill_batch_id)
            Me.columncd_id01 = New Global.System.Data.DataColumn("cd_id01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id01)
            Me.columncd_id02 = New Global.System.Data.DataColumn("cd_id02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id02)
            Me.columncd_id03 = New Global.System.Data.DataColumn("cd_id03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id03)
            Me.columncd_id04 = New Global.System.Data.DataColumn("cd_id04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id04)
            Me.columncd_id05 = New Global.System.Data.DataColumn("cd_id05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id05)
            Me.columncd_id06 = New Global.System.Data.DataColumn("cd_id06", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id06)
            Me.columncd_id07 = New Global.System.Data.DataColumn("cd_id07", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id07)
            Me.columncd_id08 = New Global.System.Data.DataColumn("cd_id08", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id08)
            Me.columncd_id09 = New Global.System.Data.DataColumn("cd_id09", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id09)
            Me.columncd_id10 = New Global.System.Data.DataColumn("cd_id10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd_id10)
            Me.columncpnyId = New Global.System.Data.DataColumn("cpnyId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpnyId)
            Me.columncrtd_datetime = New Global.System.Data.DataColumn("crtd_datetime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrtd_datetime)
            Me.columncrtd_prog = New Global.System.Data.DataColumn("crtd_prog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrtd_prog)
            Me.columncrtd_user = New Global.System.Data.DataColumn("crtd_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrtd_user)
            Me.columnCuryEffDate = New Global.System.Data.DataColumn("CuryEffDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuryEffDate)
            Me.columnCuryId = New Global.System.Data.DataColumn("CuryId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuryId)
            Me.columnCuryMultDiv = New Global.System.Data.DataColumn("CuryMultDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuryMultDiv)
            Me.columnCuryRate = New Global.System.Data.DataColumn("CuryRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuryRate)
            Me.columnCuryRateType = New Global.System.Data.DataColumn("CuryRateType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuryRateType)
            Me.columnCuryTranamt = New Global.System.Data.DataColumn("CuryTranamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuryTranamt)
            Me.columndata1 = New Global.System.Data.DataColumn("data1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata1)
            Me.columndetail_num = New Global.System.Data.DataColumn("detail_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetail_num)
            Me.columnfiscalno = New Global.System.Data.DataColumn("fiscalno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfiscalno)
            Me.columngl_acct = New Global.System.Data.DataColumn("gl_acct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngl_acct)
            Me.columngl_subacct = New Global.System.Data.DataColumn("gl_subacct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngl_subacct)
            Me.columnlupd_datetime = New Global.System.Data.DataColumn("lupd_datetime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlupd_datetime)
            Me.columnlupd_prog = New Global.System.Data.DataColumn("lupd_prog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlupd_prog)
            Me.columnlupd_user = New Global.System.Data.DataColumn("lupd_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlupd_user)
            Me.columnpart_number = New Global.System.Data.DataColumn("part_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart_number)
            Me.columnpjt_entity = New Global.System.Data.DataColumn("pjt_entity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpjt_entity)
            Me.columnpo_date = New Global.System.Data.DataColumn("po_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpo_date)
            Me.columnproject = New Global.System.Data.DataColumn("project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject)
            Me.columnpromise_date = New Global.System.Data.DataColumn("promise_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpromise_date)
            Me.columnpurchase_order_num = New Global.System.Data.DataColumn("purchase_order_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchase_order_num)
            Me.columnrequest_date = New Global.System.Data.DataColumn("request_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrequest_date)
            Me.columnsystem_cd = New Global.System.Data.DataColumn("system_cd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_cd)
            Me.columntr_comment = New Global.System.Data.DataColumn("tr_comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_comment)
            Me.columntr_status = New Global.System.Data.DataColumn("tr_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_status)
            Me.columnunits = New Global.System.Data.DataColumn("units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunits)
            Me.columnunit_of_measure = New Global.System.Data.DataColumn("unit_of_measure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_of_measure)
            Me.columnuser1 = New Global.System.Data.DataColumn("user1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser1)
            Me.columnuser2 = New Global.System.Data.DataColumn("user2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser2)
            Me.columnuser3 = New Global.System.Data.DataColumn("user3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser3)
            Me.columnuser4 = New Global.System.Data.DataColumn("user4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser4)
            Me.columnvendor_num = New Global.System.Data.DataColumn("vendor_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendor_num)
            Me.columnvoucher_line = New Global.System.Data.DataColumn("voucher_line", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoucher_line)
            Me.columnvoucher_num = New Global.System.Data.DataColumn("voucher_num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoucher_num)
            Me.columntstamp = New Global.System.Data.DataColumn("tstamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntstamp)
            Me.columnemp_name = New Global.System.Data.DataColumn("emp_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemp_name)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columndescr = New Global.System.Data.DataColumn("descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescr)
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnDocTitle = New Global.System.Data.DataColumn("DocTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTitle)
            Me.columnAcct_Type = New Global.System.Data.DataColumn("Acct_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Type)
            Me.columnAcct_TranClass = New Global.System.Data.DataColumn("Acct_TranClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_TranClass)
            Me.columnAcct_Class = New Global.System.Data.DataColumn("Acct_Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Class)
            Me.columnacct.AllowDBNull = false
            Me.columnamount.AllowDBNull = false
            Me.columnBaseCuryId.AllowDBNull = false
            Me.columnbatch_id.AllowDBNull = false
            Me.columnbatch_type.AllowDBNull = false
            Me.columnbill_batch_id.AllowDBNull = false
            Me.columncd_id01.AllowDBNull = false
            Me.columncd_id02.AllowDBNull = false
            Me.columncd_id03.AllowDBNull = false
            Me.columncd_id04.AllowDBNull = false
            Me.columncd_id05.AllowDBNull = false
            Me.columncd_id06.AllowDBNull = false
            Me.columncd_id07.AllowDBNull = false
            Me.columncd_id08.AllowDBNull = false
            Me.columncd_id09.AllowDBNull = false
            Me.columncd_id10.AllowDBNull = false
            Me.columncpnyId.AllowDBNull = false
            Me.columncrtd_datetime.AllowDBNull = false
            Me.columncrtd_prog.AllowDBNull = false
            Me.columncrtd_user.AllowDBNull = false
            Me.columnCuryEffDate.AllowDBNull = false
            Me.columnCuryId.AllowDBNull = false
            Me.columnCuryMultDiv.AllowDBNull = false
            Me.columnCuryRate.AllowDBNull = false
            Me.columnCuryRateType.AllowDBNull = false
            Me.columnCuryTranamt.AllowDBNull = false
            Me.columndata1.AllowDBNull = false
            Me.columndetail_num.AllowDBNull = false
            Me.columnfiscalno.AllowDBNull = false
            Me.columngl_acct.AllowDBNull = false
            Me.columngl_subacct.AllowDBNull = false
            Me.columnlupd_datetime.AllowDBNull = false
            Me.columnlupd_prog.AllowDBNull = false
            Me.columnlupd_user.AllowDBNull = false
            Me.columnpart_number.AllowDBNull = false
            Me.columnpjt_entity.AllowDBNull = false
            Me.columnpo_date.AllowDBNull = false
            Me.columnproject.AllowDBNull = false
            Me.columnpromise_date.AllowDBNull = false
            Me.columnpurchase_order_num.AllowDBNull = false
            Me.columnrequest_date.AllowDBNull = false
            Me.columnsystem_cd.AllowDBNull = false
            Me.columntr_comment.AllowDBNull = false
            Me.columntr_status.AllowDBNull = false
            Me.columnunits.AllowDBNull = false
            Me.columnunit_of_measure.AllowDBNull = false
            Me.columnuser1.AllowDBNull = false
            Me.columnuser2.AllowDBNull = false
            Me.columnuser3.AllowDBNull = false
            Me.columnuser4.AllowDBNull = false
            Me.columnvendor_num.AllowDBNull = false
            Me.columnvoucher_line.AllowDBNull = false
            Me.columnvoucher_num.AllowDBNull = false
            Me.columntstamp.ReadOnly = true
            Me.columnDocMasterKey.ReadOnly = true
            Me.columnDocTitle.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjectCommitDetailRow() As ProjectCommitDetailRow
            Return CType(Me.NewRow,ProjectCommitDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectCommitDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectCommitDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectCommitDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectCommitDetailRowChanged(Me, New ProjectCommitDetailRowChangeEvent(CType(e.Row,ProjectCommitDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectCommitDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectCommitDetailRowChanging(Me, New ProjectCommitDetailRowChangeEvent(CType(e.Row,ProjectCommitDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectCommitDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectCommitDetailRowDeleted(Me, New ProjectCommitDetailRowChangeEvent(CType(e.Row,ProjectCommitDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectCommitDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectCommitDetailRowDeleting(Me, New ProjectCommitDetailRowChangeEvent(CType(e.Row,ProjectCommitDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProjectCommitDetailRow(ByVal row As ProjectCommitDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PMData = New PMData()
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
            attribute2.FixedValue = "ProjectCommitDetailDataTable"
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
    Partial Public Class ProjectFBDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnForecastRowKey As Global.System.Data.DataColumn
        
        Private columnTaskRowKey As Global.System.Data.DataColumn
        
        Private columnDocRevKey As Global.System.Data.DataColumn
        
        Private columnRowType As Global.System.Data.DataColumn
        
        Private columnProjEntity As Global.System.Data.DataColumn
        
        Private columnAccountCategory As Global.System.Data.DataColumn
        
        Private columnAcct_Class As Global.System.Data.DataColumn
        
        Private columnAcct_Type As Global.System.Data.DataColumn
        
        Private columnAcct_Sort As Global.System.Data.DataColumn
        
        Private columnBillingCode As Global.System.Data.DataColumn
        
        Private columnCostingMethod As Global.System.Data.DataColumn
        
        Private columnProjected As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnUOM As Global.System.Data.DataColumn
        
        Private columnThreshold As Global.System.Data.DataColumn
        
        Private columnBudgetedRevenue As Global.System.Data.DataColumn
        
        Private columnOriginalRevenue As Global.System.Data.DataColumn
        
        Private columnCurrentBudget As Global.System.Data.DataColumn
        
        Private columnOriginalBudget As Global.System.Data.DataColumn
        
        Private columnBudgetRevision As Global.System.Data.DataColumn
        
        Private columnApprovedCO As Global.System.Data.DataColumn
        
        Private columnVerbalCO As Global.System.Data.DataColumn
        
        Private columnPendingCO As Global.System.Data.DataColumn
        
        Private columnApprovedCORevenue As Global.System.Data.DataColumn
        
        Private columnPendingCORevenue As Global.System.Data.DataColumn
        
        Private columnPendingBudgetRevision As Global.System.Data.DataColumn
        
        Private columnPendingBudgetUnits As Global.System.Data.DataColumn
        
        Private columnPriorFACRevenue As Global.System.Data.DataColumn
        
        Private columnOriginalUnits As Global.System.Data.DataColumn
        
        Private columnRevisionUnits As Global.System.Data.DataColumn
        
        Private columnActualUnits As Global.System.Data.DataColumn
        
        Private columnActualToDate As Global.System.Data.DataColumn
        
        Private columnCommittedToDate As Global.System.Data.DataColumn
        
        Private columnActualPY As Global.System.Data.DataColumn
        
        Private columnActualPP As Global.System.Data.DataColumn
        
        Private columnActualCY As Global.System.Data.DataColumn
        
        Private columnActualCP As Global.System.Data.DataColumn
        
        Private columnActualUnitsPY As Global.System.Data.DataColumn
        
        Private columnActualUnitsPP As Global.System.Data.DataColumn
        
        Private columnActualUnitsCY As Global.System.Data.DataColumn
        
        Private columnActualUnitsCP As Global.System.Data.DataColumn
        
        Private columnChargesToDate As Global.System.Data.DataColumn
        
        Private columnOpenWO As Global.System.Data.DataColumn
        
        Private columnCompletedWO As Global.System.Data.DataColumn
        
        Private columnOpenWOUnits As Global.System.Data.DataColumn
        
        Private columnCompletedWOUnits As Global.System.Data.DataColumn
        
        Private columnVendorName As Global.System.Data.DataColumn
        
        Private columnOriginalSC As Global.System.Data.DataColumn
        
        Private columnApprovedSCO As Global.System.Data.DataColumn
        
        Private columnPendingSCO As Global.System.Data.DataColumn
        
        Private columnPotentialSCO As Global.System.Data.DataColumn
        
        Private columnSCPayReqRetention As Global.System.Data.DataColumn
        
        Private columnSCPayReqTotal As Global.System.Data.DataColumn
        
        Private columnSCPayReqPaid As Global.System.Data.DataColumn
        
        Private columnSCPPRRetention As Global.System.Data.DataColumn
        
        Private columnPendingPayAmount As Global.System.Data.DataColumn
        
        Private columnSCRemainingPay As Global.System.Data.DataColumn
        
        Private columnPriorFTC As Global.System.Data.DataColumn
        
        Private columnPriorPercentComplete As Global.System.Data.DataColumn
        
        Private columnPriorFAC As Global.System.Data.DataColumn
        
        Private columnPriorFACUnits As Global.System.Data.DataColumn
        
        Private columnBTDRevenue As Global.System.Data.DataColumn
        
        Private columnChildCnt As Global.System.Data.DataColumn
        
        Private columnLastPosting As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnTrackingNotes As Global.System.Data.DataColumn
        
        Private columnczUDSAmt1 As Global.System.Data.DataColumn
        
        Private columnczUDSAmt2 As Global.System.Data.DataColumn
        
        Private columnczUDSAmt3 As Global.System.Data.DataColumn
        
        Private columnczUDSText1 As Global.System.Data.DataColumn
        
        Private columnczUDSText2 As Global.System.Data.DataColumn
        
        Private columnDeclaredUnits As Global.System.Data.DataColumn
        
        Private columnDeclaredPercentComplete As Global.System.Data.DataColumn
        
        Private columnChangeFACorFTC As Global.System.Data.DataColumn
        
        Private columnChangePercentComplete As Global.System.Data.DataColumn
        
        Private columnChangeTaskProductionUnits As Global.System.Data.DataColumn
        
        Private columnChangeAmount As Global.System.Data.DataColumn
        
        Private columnChangeProductionRate As Global.System.Data.DataColumn
        
        Private columnChangeAccountProductionUnits As Global.System.Data.DataColumn
        
        Private columnChangeDollarsPerUnit As Global.System.Data.DataColumn
        
        Private columnChangeHrsPerUnit As Global.System.Data.DataColumn
        
        Private columnChangeUnitsPerHr As Global.System.Data.DataColumn
        
        Private columnChangeProductivityFactor As Global.System.Data.DataColumn
        
        Private columnChangeWorkingFAC As Global.System.Data.DataColumn
        
        Private columnChangeWorkingFACUnits As Global.System.Data.DataColumn
        
        Private columnChangeWorkingPercentComplete As Global.System.Data.DataColumn
        
        Private columnChangeWorkingAmountGL As Global.System.Data.DataColumn
        
        Private columnChangeWorkingProdUnitGL As Global.System.Data.DataColumn
        
        Private columnChangeWorkingUnitGL As Global.System.Data.DataColumn
        
        Private columnChangeBudgetType As Global.System.Data.DataColumn
        
        Private columnChangeBudgetAmount As Global.System.Data.DataColumn
        
        Private columnChangeBudgetUnit As Global.System.Data.DataColumn
        
        Private columnChangeByUserKey As Global.System.Data.DataColumn
        
        Private columnPriorChangeKey As Global.System.Data.DataColumn
        
        Private columnPriorBudgetChangeKey As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectFBDetail"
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
        Public ReadOnly Property ForecastRowKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForecastRowKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaskRowKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskRowKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocRevKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocRevKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjEntityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjEntity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acct_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acct_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcct_Type
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectFBDetailRowChanging As ProjectFBDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectFBDetailRowChanged As ProjectFBDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectFBDetailRowDeleting As ProjectFBDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectFBDetailRowDeleted As ProjectFBDetailRowChangeEventHandler
        
    End Class
    
End Class
