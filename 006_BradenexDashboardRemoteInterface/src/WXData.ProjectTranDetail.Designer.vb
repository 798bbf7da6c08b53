Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectTranDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectTranDetailDataTable = CType(MyBase.Clone,ProjectTranDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectTranDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRowKey = MyBase.Columns("RowKey")
            Me.columnacct = MyBase.Columns("acct")
            Me.columnalloc_flag = MyBase.Columns("alloc_flag")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnBaseCuryId = MyBase.Columns("BaseCuryId")
            Me.columnbatch_id = MyBase.Columns("batch_id")
            Me.columnbatch_type = MyBase.Columns("batch_type")
            Me.columnbill_batch_id = MyBase.Columns("bill_batch_id")
            Me.columnCpnyId = MyBase.Columns("CpnyId")
            Me.columncrtd_datetime = MyBase.Columns("crtd_datetime")
            Me.columncrtd_prog = MyBase.Columns("crtd_prog")
            Me.columncrtd_user = MyBase.Columns("crtd_user")
            Me.columndata1 = MyBase.Columns("data1")
            Me.columndetail_num = MyBase.Columns("detail_num")
            Me.columnemployee = MyBase.Columns("employee")
            Me.columnfiscalno = MyBase.Columns("fiscalno")
            Me.columngl_acct = MyBase.Columns("gl_acct")
            Me.columngl_subacct = MyBase.Columns("gl_subacct")
            Me.columnlupd_datetime = MyBase.Columns("lupd_datetime")
            Me.columnlupd_prog = MyBase.Columns("lupd_prog")
            Me.columnlupd_user = MyBase.Columns("lupd_user")
            Me.columnpjt_entity = MyBase.Columns("pjt_entity")
            Me.columnpost_date = MyBase.Columns("post_date")
            Me.columnproject = MyBase.Columns("project")
            Me.columnSubcontract = MyBase.Columns("Subcontract")
            Me.columnsystem_cd = MyBase.Columns("system_cd")
            Me.columntrans_date = MyBase.Columns("trans_date")
            Me.columntr_comment = MyBase.Columns("tr_comment")
            Me.columntr_id01 = MyBase.Columns("tr_id01")
            Me.columntr_id02 = MyBase.Columns("tr_id02")
            Me.columntr_id03 = MyBase.Columns("tr_id03")
            Me.columntr_id04 = MyBase.Columns("tr_id04")
            Me.columntr_id05 = MyBase.Columns("tr_id05")
            Me.columntr_id06 = MyBase.Columns("tr_id06")
            Me.columntr_id07 = MyBase.Columns("tr_id07")
            Me.columntr_id08 = MyBase.Columns("tr_id08")
            Me.columntr_id09 = MyBase.Columns("tr_id09")
            Me.columntr_id10 = MyBase.Columns("tr_id10")
            Me.columntr_id23 = MyBase.Columns("tr_id23")
            Me.columntr_id24 = MyBase.Columns("tr_id24")
            Me.columntr_id25 = MyBase.Columns("tr_id25")
            Me.columntr_id26 = MyBase.Columns("tr_id26")
            Me.columntr_id27 = MyBase.Columns("tr_id27")
            Me.columntr_id28 = MyBase.Columns("tr_id28")
            Me.columntr_id29 = MyBase.Columns("tr_id29")
            Me.columntr_id30 = MyBase.Columns("tr_id30")
            Me.columntr_id31 = MyBase.Columns("tr_id31")
            Me.columntr_id32 = MyBase.Columns("tr_id32")
            Me.columntr_status = MyBase.Columns("tr_status")
            Me.columnunit_of_measure = MyBase.Columns("unit_of_measure")
            Me.columnunits = MyBase.Columns("units")
            Me.columnuser1 = MyBase.Columns("user1")
            Me.columnuser2 = MyBase.Columns("user2")
            Me.columnuser3 = MyBase.Columns("user3")
            Me.columnuser4 = MyBase.Columns("user4")
            Me.columnvendor_num = MyBase.Columns("vendor_num")
            Me.columnvoucher_line = MyBase.Columns("voucher_line")
            Me.columnvoucher_num = MyBase.Columns("voucher_num")
            Me.columnemp_name = MyBase.Columns("emp_name")
            Me.columnname = MyBase.Columns("name")
            Me.columnequip_id = MyBase.Columns("equip_id")
            Me.columninvtid = MyBase.Columns("invtid")
            Me.columnlotsernbr = MyBase.Columns("lotsernbr")
            Me.columnsiteid = MyBase.Columns("siteid")
            Me.columntr_id11 = MyBase.Columns("tr_id11")
            Me.columntr_id12 = MyBase.Columns("tr_id12")
            Me.columntr_id13 = MyBase.Columns("tr_id13")
            Me.columntr_id14 = MyBase.Columns("tr_id14")
            Me.columntr_id15 = MyBase.Columns("tr_id15")
            Me.columntr_id16 = MyBase.Columns("tr_id16")
            Me.columntr_id17 = MyBase.Columns("tr_id17")
            Me.columntr_id18 = MyBase.Columns("tr_id18")
            Me.columntr_id19 = MyBase.Columns("tr_id19")
            Me.columntr_id20 = MyBase.Columns("tr_id20")
            Me.columntr_id21 = MyBase.Columns("tr_id21")
            Me.columntr_id22 = MyBase.Columns("tr_id22")
            Me.columntr_status2 = MyBase.Columns("tr_status2")
            Me.columntr_status3 = MyBase.Columns("tr_status3")
            Me.columnwhseloc = MyBase.Columns("whseloc")
            Me.columnDescr = MyBase.Columns("Descr")
            Me.columnIsXTS = MyBase.Columns("IsXTS")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnDocTitle = MyBase.Columns("DocTitle")
            Me.columnAcct_Type = MyBase.Columns("Acct_Type")
            Me.columnAcct_TranClass = MyBase.Columns("Acct_TranClass")
            Me.columnAcct_Class = MyBase.Columns("Acct_Class")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRowKey = New Global.System.Data.DataColumn("RowKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowKey)
            Me.columnacct = New Global.System.Data.DataColumn("acct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacct)
            Me.columnalloc_flag = New Global.System.Data.DataColumn("alloc_flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalloc_flag)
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
            Me.columnCpnyId = New Global.System.Data.DataColumn("CpnyId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpnyId)
            Me.columncrtd_datetime = New Global.System.Data.DataColumn("crtd_datetime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrtd_datetime)
            Me.columncrtd_prog = New Global.System.Data.DataColumn("crtd_prog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrtd_prog)
            Me.columncrtd_user = New Global.System.Data.DataColumn("crtd_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrtd_user)
            Me.columndata1 = New Global.System.Data.DataColumn("data1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata1)
            Me.columndetail_num = New Global.System.Data.DataColumn("detail_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetail_num)
            Me.columnemployee = New Global.System.Data.DataColumn("employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployee)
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
            Me.columnpjt_entity = New Global.System.Data.DataColumn("pjt_entity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpjt_entity)
            Me.columnpost_date = New Global.System.Data.DataColumn("post_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpost_date)
            Me.columnproject = New Global.System.Data.DataColumn("project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproject)
            Me.columnSubcontract = New Global.System.Data.DataColumn("Subcontract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontract)
            Me.columnsystem_cd = New Global.System.Data.DataColumn("system_cd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsystem_cd)
            Me.columntrans_date = New Global.System.Data.DataColumn("trans_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrans_date)
            Me.columntr_comment = New Global.System.Data.DataColumn("tr_comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_comment)
            Me.columntr_id01 = New Global.System.Data.DataColumn("tr_id01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id01)
            Me.columntr_id02 = New Global.System.Data.DataColumn("tr_id02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id02)
            Me.columntr_id03 = New Global.System.Data.DataColumn("tr_id03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id03)
            Me.columntr_id04 = New Global.System.Data.DataColumn("tr_id04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id04)
            Me.columntr_id05 = New Global.System.Data.DataColumn("tr_id05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id05)
            Me.columntr_id06 = New Global.System.Data.DataColumn("tr_id06", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id06)
            Me.columntr_id07 = New Global.System.Data.DataColumn("tr_id07", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id07)
            Me.columntr_id08 = New Global.System.Data.DataColumn("tr_id08", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id08)
            Me.columntr_id09 = New Global.System.Data.DataColumn("tr_id09", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id09)
            Me.columntr_id10 = New Global.System.Data.DataColumn("tr_id10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id10)
            Me.columntr_id23 = New Global.System.Data.DataColumn("tr_id23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id23)
            Me.columntr_id24 = New Global.System.Data.DataColumn("tr_id24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id24)
            Me.columntr_id25 = New Global.System.Data.DataColumn("tr_id25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id25)
            Me.columntr_id26 = New Global.System.Data.DataColumn("tr_id26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id26)
            Me.columntr_id27 = New Global.System.Data.DataColumn("tr_id27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id27)
            Me.columntr_id28 = New Global.System.Data.DataColumn("tr_id28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id28)
            Me.columntr_id29 = New Global.System.Data.DataColumn("tr_id29", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id29)
            Me.columntr_id30 = New Global.System.Data.DataColumn("tr_id30", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id30)
            Me.columntr_id31 = New Global.System.Data.DataColumn("tr_id31", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id31)
            Me.columntr_id32 = New Global.System.Data.DataColumn("tr_id32", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id32)
            Me.columntr_status = New Global.System.Data.DataColumn("tr_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_status)
            Me.columnunit_of_measure = New Global.System.Data.DataColumn("unit_of_measure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_of_measure)
            Me.columnunits = New Global.System.Data.DataColumn("units", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunits)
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
            Me.columnemp_name = New Global.System.Data.DataColumn("emp_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemp_name)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnequip_id = New Global.System.Data.DataColumn("equip_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequip_id)
            Me.columninvtid = New Global.System.Data.DataColumn("invtid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvtid)
            Me.columnlotsernbr = New Global.System.Data.DataColumn("lotsernbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlotsernbr)
            Me.columnsiteid = New Global.System.Data.DataColumn("siteid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiteid)
            Me.columntr_id11 = New Global.System.Data.DataColumn("tr_id11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id11)
            Me.columntr_id12 = New Global.System.Data.DataColumn("tr_id12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id12)
            Me.columntr_id13 = New Global.System.Data.DataColumn("tr_id13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id13)
            Me.columntr_id14 = New Global.System.Data.DataColumn("tr_id14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id14)
            Me.columntr_id15 = New Global.System.Data.DataColumn("tr_id15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id15)
            Me.columntr_id16 = New Global.System.Data.DataColumn("tr_id16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id16)
            Me.columntr_id17 = New Global.System.Data.DataColumn("tr_id17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id17)
            Me.columntr_id18 = New Global.System.Data.DataColumn("tr_id18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id18)
            Me.columntr_id19 = New Global.System.Data.DataColumn("tr_id19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id19)
            Me.columntr_id20 = New Global.System.Data.DataColumn("tr_id20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id20)
            Me.columntr_id21 = New Global.System.Data.DataColumn("tr_id21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id21)
            Me.columntr_id22 = New Global.System.Data.DataColumn("tr_id22", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_id22)
            Me.columntr_status2 = New Global.System.Data.DataColumn("tr_status2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_status2)
            Me.columntr_status3 = New Global.System.Data.DataColumn("tr_status3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntr_status3)
            Me.columnwhseloc = New Global.System.Data.DataColumn("whseloc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhseloc)
            Me.columnDescr = New Global.System.Data.DataColumn("Descr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr)
            Me.columnIsXTS = New Global.System.Data.DataColumn("IsXTS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsXTS)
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
            Me.columnRowKey.AllowDBNull = false
            Me.columnRowKey.ReadOnly = true
            Me.columnacct.ReadOnly = true
            Me.columnacct.MaxLength = 16
            Me.columnalloc_flag.ReadOnly = true
            Me.columnalloc_flag.MaxLength = 1
            Me.columnamount.ReadOnly = true
            Me.columnBaseCuryId.ReadOnly = true
            Me.columnBaseCuryId.MaxLength = 4
            Me.columnbatch_id.ReadOnly = true
            Me.columnbatch_type.ReadOnly = true
            Me.columnbatch_type.MaxLength = 4
            Me.columnbill_batch_id.ReadOnly = true
            Me.columnbill_batch_id.MaxLength = 10
            Me.columnCpnyId.ReadOnly = true
            Me.columnCpnyId.MaxLength = 10
            Me.columncrtd_datetime.ReadOnly = true
            Me.columncrtd_prog.ReadOnly = true
            Me.columncrtd_prog.MaxLength = 8
            Me.columncrtd_user.ReadOnly = true
            Me.columncrtd_user.MaxLength = 10
            Me.columndata1.ReadOnly = true
            Me.columndata1.MaxLength = 16
            Me.columndetail_num.ReadOnly = true
            Me.columnemployee.ReadOnly = true
            Me.columnfiscalno.ReadOnly = true
            Me.columnfiscalno.MaxLength = 6
            Me.columngl_acct.ReadOnly = true
            Me.columngl_acct.MaxLength = 10
            Me.columngl_subacct.ReadOnly = true
            Me.columngl_subacct.MaxLength = 24
            Me.columnlupd_datetime.ReadOnly = true
            Me.columnlupd_prog.ReadOnly = true
            Me.columnlupd_prog.MaxLength = 8
            Me.columnlupd_user.ReadOnly = true
            Me.columnlupd_user.MaxLength = 10
            Me.columnpjt_entity.ReadOnly = true
            Me.columnpjt_entity.MaxLength = 32
            Me.columnpost_date.ReadOnly = true
            Me.columnproject.ReadOnly = true
            Me.columnSubcontract.ReadOnly = true
            Me.columnSubcontract.MaxLength = 16
            Me.columnsystem_cd.ReadOnly = true
            Me.columnsystem_cd.MaxLength = 2
            Me.columntrans_date.ReadOnly = true
            Me.columntr_comment.ReadOnly = true
            Me.columntr_comment.MaxLength = 100
            Me.columntr_id01.ReadOnly = true
            Me.columntr_id01.MaxLength = 30
            Me.columntr_id02.ReadOnly = true
            Me.columntr_id02.MaxLength = 30
            Me.columntr_id03.ReadOnly = true
            Me.columntr_id03.MaxLength = 16
            Me.columntr_id04.ReadOnly = true
            Me.columntr_id04.MaxLength = 16
            Me.columntr_id05.ReadOnly = true
            Me.columntr_id05.MaxLength = 4
            Me.columntr_id06.ReadOnly = true
            Me.columntr_id07.ReadOnly = true
            Me.columntr_id08.ReadOnly = true
            Me.columntr_id09.ReadOnly = true
            Me.columntr_id10.ReadOnly = true
            Me.columntr_id23.ReadOnly = true
            Me.columntr_id23.MaxLength = 30
            Me.columntr_id24.ReadOnly = true
            Me.columntr_id24.MaxLength = 20
            Me.columntr_id25.ReadOnly = true
            Me.columntr_id25.MaxLength = 20
            Me.columntr_id26.ReadOnly = true
            Me.columntr_id26.MaxLength = 10
            Me.columntr_id27.ReadOnly = true
            Me.columntr_id27.MaxLength = 4
            Me.columntr_id28.ReadOnly = true
            Me.columntr_id29.ReadOnly = true
            Me.columntr_id30.ReadOnly = true
            Me.columntr_id31.ReadOnly = true
            Me.columntr_id32.ReadOnly = true
            Me.columntr_status.ReadOnly = true
            Me.columntr_status.MaxLength = 10
            Me.columnunit_of_measure.ReadOnly = true
            Me.columnunits.ReadOnly = true
            Me.columnuser1.ReadOnly = true
            Me.columnuser1.MaxLength = 30
            Me.columnuser2.ReadOnly = true
            Me.columnuser2.MaxLength = 30
            Me.columnuser3.ReadOnly = true
            Me.columnuser4.ReadOnly = true
            Me.columnvendor_num.ReadOnly = true
            Me.columnvendor_num.MaxLength = 15
            Me.columnvoucher_line.ReadOnly = true
            Me.columnvoucher_num.ReadOnly = true
            Me.columnvoucher_num.MaxLength = 10
            Me.columnemp_name.ReadOnly = true
            Me.columnemp_name.MaxLength = 60
            Me.columnname.ReadOnly = true
            Me.columnname.MaxLength = 60
            Me.columnequip_id.ReadOnly = true
            Me.columnequip_id.MaxLength = 10
            Me.columninvtid.ReadOnly = true
            Me.columninvtid.MaxLength = 30
            Me.columnlotsernbr.ReadOnly = true
            Me.columnlotsernbr.MaxLength = 25
            Me.columnsiteid.ReadOnly = true
            Me.columnsiteid.MaxLength = 10
            Me.columntr_id11.ReadOnly = true
            Me.columntr_id11.MaxLength = 30
            Me.columntr_id12.ReadOnly = true
            Me.columntr_id12.MaxLength = 30
            Me.columntr_id13.ReadOnly = true
            Me.columntr_id13.MaxLength = 30
            Me.columntr_id14.ReadOnly = true
            Me.columntr_id14.MaxLength = 16
            Me.columntr_id15.ReadOnly = true
            Me.columntr_id15.MaxLength = 16
            Me.columntr_id16.ReadOnly = true
            Me.columntr_id16.MaxLength = 16
            Me.columntr_id17.ReadOnly = true
            Me.columntr_id17.MaxLength = 4
            Me.columntr_id18.ReadOnly = true
            Me.columntr_id18.MaxLength = 4
            Me.columntr_id19.ReadOnly = true
            Me.columntr_id19.MaxLength = 4
            Me.columntr_id20.ReadOnly = true
            Me.columntr_id20.MaxLength = 40
            Me.columntr_id21.ReadOnly = true
            Me.columntr_id21.MaxLength = 40
            Me.columntr_id22.ReadOnly = true
            Me.columntr_status2.ReadOnly = true
            Me.columntr_status2.MaxLength = 1
            Me.columntr_status3.ReadOnly = true
            Me.columntr_status3.MaxLength = 1
            Me.columnwhseloc.ReadOnly = true
            Me.columnwhseloc.MaxLength = 10
            Me.columnDescr.ReadOnly = true
            Me.columnIsXTS.ReadOnly = true
            Me.columnDocMasterKey.ReadOnly = true
            Me.columnDocTitle.ReadOnly = true
            Me.columnAcct_Type.ReadOnly = true
            Me.columnAcct_Type.MaxLength = 2
            Me.columnAcct_TranClass.ReadOnly = true
            Me.columnAcct_TranClass.MaxLength = 1
            Me.columnAcct_Class.ReadOnly = true
            Me.columnAcct_Class.MaxLength = 2
            Me.CaseSensitive = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjectTranDetailRow() As ProjectTranDetailRow
            Return CType(Me.NewRow,ProjectTranDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectTranDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectTranDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectTranDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectTranDetailRowChanged(Me, New ProjectTranDetailRowChangeEvent(CType(e.Row,ProjectTranDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectTranDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectTranDetailRowChanging(Me, New ProjectTranDetailRowChangeEvent(CType(e.Row,ProjectTranDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectTranDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectTranDetailRowDeleted(Me, New ProjectTranDetailRowChangeEvent(CType(e.Row,ProjectTranDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectTranDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectTranDetailRowDeleting(Me, New ProjectTranDetailRowChangeEvent(CType(e.Row,ProjectTranDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProjectTranDetailRow(ByVal row As ProjectTranDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
