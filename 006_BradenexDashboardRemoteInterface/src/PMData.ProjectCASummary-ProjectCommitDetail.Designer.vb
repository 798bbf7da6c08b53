Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectCASummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnproject As Global.System.Data.DataColumn
        
        Private columntask As Global.System.Data.DataColumn
        
        Private columntask_desc As Global.System.Data.DataColumn
        
        Private columnacct As Global.System.Data.DataColumn
        
        Private columnsort_num As Global.System.Data.DataColumn
        
        Private columnacct_type As Global.System.Data.DataColumn
        
        Private columnAcct_Class As Global.System.Data.DataColumn
        
        Private columnrv_eac_amt As Global.System.Data.DataColumn
        
        Private columnrv_bud_amt As Global.System.Data.DataColumn
        
        Private columnrv_act_amt As Global.System.Data.DataColumn
        
        Private columnrv_com_amt As Global.System.Data.DataColumn
        
        Private columnrv_fac_amt As Global.System.Data.DataColumn
        
        Private columnrv_ppco_amt As Global.System.Data.DataColumn
        
        Private columnex_eac_amt As Global.System.Data.DataColumn
        
        Private columnex_eac_units As Global.System.Data.DataColumn
        
        Private columnex_bud_amt As Global.System.Data.DataColumn
        
        Private columnex_bud_units As Global.System.Data.DataColumn
        
        Private columnex_act_amt As Global.System.Data.DataColumn
        
        Private columnex_act_units As Global.System.Data.DataColumn
        
        Private columnex_com_amt As Global.System.Data.DataColumn
        
        Private columnex_com_units As Global.System.Data.DataColumn
        
        Private columnex_fac_amt As Global.System.Data.DataColumn
        
        Private columnex_fac_units As Global.System.Data.DataColumn
        
        Private columnex_ppco_amt As Global.System.Data.DataColumn
        
        Private columnex_ppco_units As Global.System.Data.DataColumn
        
        Private columnFirstInTask As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCASummaryRowChanging As ProjectCASummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCASummaryRowChanged As ProjectCASummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCASummaryRowDeleting As ProjectCASummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCASummaryRowDeleted As ProjectCASummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjectCASummaryRow( _
                    ByVal project As String,  _
                    ByVal task As String,  _
                    ByVal task_desc As String,  _
                    ByVal acct As String,  _
                    ByVal sort_num As Short,  _
                    ByVal acct_type As String,  _
                    ByVal Acct_Class As String,  _
                    ByVal rv_eac_amt As Decimal,  _
                    ByVal rv_bud_amt As Decimal,  _
                    ByVal rv_act_amt As Decimal,  _
                    ByVal rv_com_amt As Decimal,  _
                    ByVal rv_fac_amt As Decimal,  _
                    ByVal rv_ppco_amt As Decimal,  _
                    ByVal ex_eac_amt As Decimal,  _
                    ByVal ex_eac_units As Double,  _
                    ByVal ex_bud_amt As Decimal,  _
                    ByVal ex_bud_units As Double,  _
                    ByVal ex_act_amt As Decimal,  _
                    ByVal ex_act_units As Double,  _
                    ByVal ex_com_amt As Decimal,  _
                    ByVal ex_com_units As Double,  _
                    ByVal ex_fac_amt As Decimal,  _
                    ByVal ex_fac_units As Double,  _
                    ByVal ex_ppco_amt As Decimal,  _
                    ByVal ex_ppco_units As Decimal,  _
                    ByVal FirstInTask As Boolean) As ProjectCASummaryRow
            Dim rowProjectCASummaryRow As ProjectCASummaryRow = CType(Me.NewRow,ProjectCASummaryRow)
            Dim columnValuesArray() As Object = New Object() {project, task, task_desc, acct, sort_num, acct_type, Acct_Class, rv_eac_amt, rv_bud_amt, rv_act_amt, rv_com_amt, rv_fac_amt, rv_ppco_amt, ex_eac_amt, ex_eac_units, ex_bud_amt, ex_bud_units, ex_act_amt, ex_act_units, ex_com_amt, ex_com_units, ex_fac_amt, ex_fac_units, ex_ppco_amt, ex_ppco_units, FirstInTask}
            rowProjectCASummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectCASummaryRow)
            Return rowProjectCASummaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectCASummaryDataTable = CType(MyBase.Clone,ProjectCASummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectCASummaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnproject = MyBase.Columns("project")
            Me.columntask = MyBase.Columns("task")
            Me.columntask_desc = MyBase.Columns("task_desc")
            Me.columnacct = MyBase.Columns("acct")
            Me.columnsort_num = MyBase.Columns("sort_num")
            Me.columnacct_type = MyBase.Columns("acct_type")
            Me.columnAcct_Class = MyBase.Columns("Acct_Class")
            Me.columnrv_eac_amt = MyBase.Columns("rv_eac_amt")
            Me.columnrv_bud_amt = MyBase.Columns("rv_bud_amt")
            Me.columnrv_act_amt = MyBase.Columns("rv_act_amt")
            Me.columnrv_com_amt = MyBase.Columns("rv_com_amt")
            Me.columnrv_fac_amt = MyBase.Columns("rv_fac_amt")
            Me.columnrv_ppco_amt = MyBase.Columns("rv_ppco_amt")
            Me.columnex_eac_amt = MyBase.Columns("ex_eac_amt")
            Me.columnex_eac_units = MyBase.Columns("ex_eac_units")
            Me.columnex_bud_amt = MyBase.Columns("ex_bud_amt")
            Me.columnex_bud_units = MyBase.Columns("ex_bud_units")
            Me.columnex_act_amt = MyBase.Columns("ex_act_amt")
            Me.columnex_act_units = MyBase.Columns("ex_act_units")
            Me.columnex_com_amt = MyBase.Columns("ex_com_amt")
            Me.columnex_com_units = MyBase.Columns("ex_com_units")
            Me.columnex_fac_amt = MyBase.Columns("ex_fac_amt")
            Me.columnex_fac_units = MyBase.Columns("ex_fac_units")
            Me.columnex_ppco_amt = MyBase.Columns("ex_ppco_amt")
            Me.columnex_ppco_units = MyBase.Columns("ex_ppco_units")
            Me.columnFirstInTask = MyBase.Columns("FirstInTask")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnproject = New Global.System.Data.DataColumn("project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject)
            Me.columntask = New Global.System.Data.DataColumn("task", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask)
            Me.columntask_desc = New Global.System.Data.DataColumn("task_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntask_desc)
            Me.columnacct = New Global.System.Data.DataColumn("acct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacct)
            Me.columnsort_num = New Global.System.Data.DataColumn("sort_num", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_num)
            Me.columnacct_type = New Global.System.Data.DataColumn("acct_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacct_type)
            Me.columnAcct_Class = New Global.System.Data.DataColumn("Acct_Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Class)
            Me.columnrv_eac_amt = New Global.System.Data.DataColumn("rv_eac_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrv_eac_amt)
            Me.columnrv_bud_amt = New Global.System.Data.DataColumn("rv_bud_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrv_bud_amt)
            Me.columnrv_act_amt = New Global.System.Data.DataColumn("rv_act_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrv_act_amt)
            Me.columnrv_com_amt = New Global.System.Data.DataColumn("rv_com_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrv_com_amt)
            Me.columnrv_fac_amt = New Global.System.Data.DataColumn("rv_fac_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrv_fac_amt)
            Me.columnrv_ppco_amt = New Global.System.Data.DataColumn("rv_ppco_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrv_ppco_amt)
            Me.columnex_eac_amt = New Global.System.Data.DataColumn("ex_eac_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_eac_amt)
            Me.columnex_eac_units = New Global.System.Data.DataColumn("ex_eac_units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_eac_units)
            Me.columnex_bud_amt = New Global.System.Data.DataColumn("ex_bud_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_bud_amt)
            Me.columnex_bud_units = New Global.System.Data.DataColumn("ex_bud_units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_bud_units)
            Me.columnex_act_amt = New Global.System.Data.DataColumn("ex_act_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_act_amt)
            Me.columnex_act_units = New Global.System.Data.DataColumn("ex_act_units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_act_units)
            Me.columnex_com_amt = New Global.System.Data.DataColumn("ex_com_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_com_amt)
            Me.columnex_com_units = New Global.System.Data.DataColumn("ex_com_units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_com_units)
            Me.columnex_fac_amt = New Global.System.Data.DataColumn("ex_fac_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_fac_amt)
            Me.columnex_fac_units = New Global.System.Data.DataColumn("ex_fac_units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_fac_units)
            Me.columnex_ppco_amt = New Global.System.Data.DataColumn("ex_ppco_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_ppco_amt)
            Me.columnex_ppco_units = New Global.System.Data.DataColumn("ex_ppco_units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_ppco_units)
            Me.columnFirstInTask = New Global.System.Data.DataColumn("FirstInTask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstInTask)
            Me.columnproject.ReadOnly = true
            Me.columntask.ReadOnly = true
            Me.columntask_desc.ReadOnly = true
            Me.columnacct.ReadOnly = true
            Me.columnsort_num.ReadOnly = true
            Me.columnacct_type.ReadOnly = true
            Me.columnAcct_Class.ReadOnly = true
            Me.columnrv_eac_amt.ReadOnly = true
            Me.columnrv_bud_amt.ReadOnly = true
            Me.columnrv_act_amt.ReadOnly = true
            Me.columnrv_com_amt.ReadOnly = true
            Me.columnrv_fac_amt.ReadOnly = true
            Me.columnrv_ppco_amt.ReadOnly = true
            Me.columnex_eac_amt.ReadOnly = true
            Me.columnex_bud_amt.ReadOnly = true
            Me.columnex_act_amt.ReadOnly = true
            Me.columnex_com_amt.ReadOnly = true
            Me.columnex_fac_amt.ReadOnly = true
            Me.columnex_ppco_amt.ReadOnly = true
            Me.columnex_ppco_units.ReadOnly = true
            Me.columnFirstInTask.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjectCASummaryRow() As ProjectCASummaryRow
            Return CType(Me.NewRow,ProjectCASummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectCASummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectCASummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProjectCASummaryRowChanged(Me, New ProjectCASummaryRowChangeEvent(CType(e.Row,ProjectCASummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProjectCASummaryRowChanging(Me, New ProjectCASummaryRowChangeEvent(CType(e.Row,ProjectCASummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProjectCASummaryRowDeleted(Me, New ProjectCASummaryRowChangeEvent(CType(e.Row,ProjectCASummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProjectCASummaryRowDeleting(Me, New ProjectCASummaryRowChangeEvent(CType(e.Row,ProjectCASummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProjectCASummaryRow(ByVal row As ProjectCASummaryRow)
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
            attribute2.FixedValue = "ProjectCASummaryDataTable"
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
    Partial Public Class ProjectCommitDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnacct As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        Private columnBaseCuryId As Global.System.Data.DataColumn
        
        Private columnbatch_id As Global.System.Data.DataColumn
        
        Private columnbatch_type As Global.System.Data.DataColumn
        
        Private columnbill_batch_id As Global.System.Data.DataColumn
        
        Private columncd_id01 As Global.System.Data.DataColumn
        
        Private columncd_id02 As Global.System.Data.DataColumn
        
        Private columncd_id03 As Global.System.Data.DataColumn
        
        Private columncd_id04 As Global.System.Data.DataColumn
        
        Private columncd_id05 As Global.System.Data.DataColumn
        
        Private columncd_id06 As Global.System.Data.DataColumn
        
        Private columncd_id07 As Global.System.Data.DataColumn
        
        Private columncd_id08 As Global.System.Data.DataColumn
        
        Private columncd_id09 As Global.System.Data.DataColumn
        
        Private columncd_id10 As Global.System.Data.DataColumn
        
        Private columncpnyId As Global.System.Data.DataColumn
        
        Private columncrtd_datetime As Global.System.Data.DataColumn
        
        Private columncrtd_prog As Global.System.Data.DataColumn
        
        Private columncrtd_user As Global.System.Data.DataColumn
        
        Private columnCuryEffDate As Global.System.Data.DataColumn
        
        Private columnCuryId As Global.System.Data.DataColumn
        
        Private columnCuryMultDiv As Global.System.Data.DataColumn
        
        Private columnCuryRate As Global.System.Data.DataColumn
        
        Private columnCuryRateType As Global.System.Data.DataColumn
        
        Private columnCuryTranamt As Global.System.Data.DataColumn
        
        Private columndata1 As Global.System.Data.DataColumn
        
        Private columndetail_num As Global.System.Data.DataColumn
        
        Private columnfiscalno As Global.System.Data.DataColumn
        
        Private columngl_acct As Global.System.Data.DataColumn
        
        Private columngl_subacct As Global.System.Data.DataColumn
        
        Private columnlupd_datetime As Global.System.Data.DataColumn
        
        Private columnlupd_prog As Global.System.Data.DataColumn
        
        Private columnlupd_user As Global.System.Data.DataColumn
        
        Private columnpart_number As Global.System.Data.DataColumn
        
        Private columnpjt_entity As Global.System.Data.DataColumn
        
        Private columnpo_date As Global.System.Data.DataColumn
        
        Private columnproject As Global.System.Data.DataColumn
        
        Private columnpromise_date As Global.System.Data.DataColumn
        
        Private columnpurchase_order_num As Global.System.Data.DataColumn
        
        Private columnrequest_date As Global.System.Data.DataColumn
        
        Private columnsystem_cd As Global.System.Data.DataColumn
        
        Private columntr_comment As Global.System.Data.DataColumn
        
        Private columntr_status As Global.System.Data.DataColumn
        
        Private columnunits As Global.System.Data.DataColumn
        
        Private columnunit_of_measure As Global.System.Data.DataColumn
        
        Private columnuser1 As Global.System.Data.DataColumn
        
        Private columnuser2 As Global.System.Data.DataColumn
        
        Private columnuser3 As Global.System.Data.DataColumn
        
        Private columnuser4 As Global.System.Data.DataColumn
        
        Private columnvendor_num As Global.System.Data.DataColumn
        
        Private columnvoucher_line As Global.System.Data.DataColumn
        
        Private columnvoucher_num As Global.System.Data.DataColumn
        
        Private columntstamp As Global.System.Data.DataColumn
        
        Private columnemp_name As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columndescr As Global.System.Data.DataColumn
        
        Private columnDocMasterKey As Global.System.Data.DataColumn
        
        Private columnDocTitle As Global.System.Data.DataColumn
        
        Private columnAcct_Type As Global.System.Data.DataColumn
        
        Private columnAcct_TranClass As Global.System.Data.DataColumn
        
        Private columnAcct_Class As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectCommitDetail"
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
        Public ReadOnly Property acctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaseCuryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCuryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property batch_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbatch_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property batch_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbatch_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bill_batch_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbill_batch_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cd_id10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncd_id10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cpnyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpnyId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crtd_datetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrtd_datetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crtd_progColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrtd_prog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crtd_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrtd_user
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CuryEffDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuryEffDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CuryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CuryMultDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuryMultDiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CuryRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuryRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CuryRateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuryRateType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CuryTranamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuryTranamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property data1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndata1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property detail_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetail_num
            End Get
        End Property
        
    End Class
    
End Class
