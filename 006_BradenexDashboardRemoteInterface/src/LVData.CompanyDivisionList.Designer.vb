Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyDivisionListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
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
        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString016
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString030Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString030
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString040Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString040
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString050Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString050
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString060Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString060
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString080Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString080
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString120
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString240Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString240
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csContactKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsContactKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csWhenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsWhen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsPrimaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPrimary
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompanyDivisionListRow
            Get
                Return CType(Me.Rows(index),CompanyDivisionListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyDivisionListRowChanging As CompanyDivisionListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyDivisionListRowChanged As CompanyDivisionListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyDivisionListRowDeleting As CompanyDivisionListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CompanyDivisionListRowDeleted As CompanyDivisionListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCompanyDivisionListRow(ByVal row As CompanyDivisionListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCompanyDivisionListRow( _
                    ByVal DivisionKey As System.Guid,  _
                    ByVal DivisionID As String,  _
                    ByVal DivisionName As String,  _
                    ByVal Addr1 As String,  _
                    ByVal Addr2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phone As String,  _
                    ByVal Fax As String,  _
                    ByVal EMail As String,  _
                    ByVal Website As String,  _
                    ByVal Logo As String,  _
                    ByVal Header As String,  _
                    ByVal Footer As String,  _
                    ByVal csAmount As Decimal,  _
                    ByVal csValue As Decimal,  _
                    ByVal csQty As Decimal,  _
                    ByVal csNumber As Integer,  _
                    ByVal csCheck As Boolean,  _
                    ByVal csFlag As Boolean,  _
                    ByVal csNote As String,  _
                    ByVal csCode As String,  _
                    ByVal csString016 As String,  _
                    ByVal csString030 As String,  _
                    ByVal csString040 As String,  _
                    ByVal csString050 As String,  _
                    ByVal csString060 As String,  _
                    ByVal csString080 As String,  _
                    ByVal csString100 As String,  _
                    ByVal csString120 As String,  _
                    ByVal csString240 As String,  _
                    ByVal csContactKey As System.Guid,  _
                    ByVal csKey As System.Guid,  _
                    ByVal csDate As Date,  _
                    ByVal csWhen As Date,  _
                    ByVal IsPrimary As Boolean,  _
                    ByVal Active As Boolean,  _
                    ByVal UpdateTS() As Byte) As CompanyDivisionListRow
            Dim rowCompanyDivisionListRow As CompanyDivisionListRow = CType(Me.NewRow,CompanyDivisionListRow)
            Dim columnValuesArray() As Object = New Object() {DivisionKey, DivisionID, DivisionName, Addr1, Addr2, City, State, Zip, Country, Phone, Fax, EMail, Website, Logo, Header, Footer, csAmount, csValue, csQty, csNumber, csCheck, csFlag, csNote, csCode, csString016, csString030, csString040, csString050, csString060, csString080, csString100, csString120, csString240, csContactKey, csKey, csDate, csWhen, IsPrimary, Active, UpdateTS}
            rowCompanyDivisionListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompanyDivisionListRow)
            Return rowCompanyDivisionListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDivisionKey(ByVal DivisionKey As System.Guid) As CompanyDivisionListRow
            Return CType(Me.Rows.Find(New Object() {DivisionKey}),CompanyDivisionListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompanyDivisionListDataTable = CType(MyBase.Clone,CompanyDivisionListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyDivisionListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDivisionKey = MyBase.Columns("DivisionKey")
            Me.columnDivisionID = MyBase.Columns("DivisionID")
            Me.columnDivisionName = MyBase.Columns("DivisionName")
            Me.columnAddr1 = MyBase.Columns("Addr1")
            Me.columnAddr2 = MyBase.Columns("Addr2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnHeader = MyBase.Columns("Header")
            Me.columnFooter = MyBase.Columns("Footer")
            Me.columncsAmount = MyBase.Columns("csAmount")
            Me.columncsValue = MyBase.Columns("csValue")
            Me.columncsQty = MyBase.Columns("csQty")
            Me.columncsNumber = MyBase.Columns("csNumber")
            Me.columncsCheck = MyBase.Columns("csCheck")
            Me.columncsFlag = MyBase.Columns("csFlag")
            Me.columncsNote = MyBase.Columns("csNote")
            Me.columncsCode = MyBase.Columns("csCode")
            Me.columncsString016 = MyBase.Columns("csString016")
            Me.columncsString030 = MyBase.Columns("csString030")
            Me.columncsString040 = MyBase.Columns("csString040")
            Me.columncsString050 = MyBase.Columns("csString050")
            Me.columncsString060 = MyBase.Columns("csString060")
            Me.columncsString080 = MyBase.Columns("csString080")
            Me.columncsString100 = MyBase.Columns("csString100")
            Me.columncsString120 = MyBase.Columns("csString120")
            Me.columncsString240 = MyBase.Columns("csString240")
            Me.columncsContactKey = MyBase.Columns("csContactKey")
            Me.columncsKey = MyBase.Columns("csKey")
            Me.columncsDate = MyBase.Columns("csDate")
            Me.columncsWhen = MyBase.Columns("csWhen")
            Me.columnIsPrimary = MyBase.Columns("IsPrimary")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDivisionKey = New Global.System.Data.DataColumn("DivisionKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionKey)
            Me.columnDivisionID = New Global.System.Data.DataColumn("DivisionID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionID)
            Me.columnDivisionName = New Global.System.Data.DataColumn("DivisionName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionName)
            Me.columnAddr1 = New Global.System.Data.DataColumn("Addr1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr1)
            Me.columnAddr2 = New Global.System.Data.DataColumn("Addr2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnHeader = New Global.System.Data.DataColumn("Header", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeader)
            Me.columnFooter = New Global.System.Data.DataColumn("Footer", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooter)
            Me.columncsAmount = New Global.System.Data.DataColumn("csAmount", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsAmount)
            Me.columncsValue = New Global.System.Data.DataColumn("csValue", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsValue)
            Me.columncsQty = New Global.System.Data.DataColumn("csQty", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsQty)
            Me.columncsNumber = New Global.System.Data.DataColumn("csNumber", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNumber)
            Me.columncsCheck = New Global.System.Data.DataColumn("csCheck", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCheck)
            Me.columncsFlag = New Global.System.Data.DataColumn("csFlag", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsFlag)
            Me.columncsNote = New Global.System.Data.DataColumn("csNote", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNote)
            Me.columncsCode = New Global.System.Data.DataColumn("csCode", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCode)
            Me.columncsString016 = New Global.System.Data.DataColumn("csString016", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString016)
            Me.columncsString030 = New Global.System.Data.DataColumn("csString030", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString030)
            Me.columncsString040 = New Global.System.Data.DataColumn("csString040", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString040)
            Me.columncsString050 = New Global.System.Data.DataColumn("csString050", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString050)
            Me.columncsString060 = New Global.System.Data.DataColumn("csString060", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString060)
            Me.columncsString080 = New Global.System.Data.DataColumn("csString080", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString080)
            Me.columncsString100 = New Global.System.Data.DataColumn("csString100", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString100)
            Me.columncsString120 = New Global.System.Data.DataColumn("csString120", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString120)
            Me.columncsString240 = New Global.System.Data.DataColumn("csString240", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString240)
            Me.columncsContactKey = New Global.System.Data.DataColumn("csContactKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsContactKey)
            Me.columncsKey = New Global.System.Data.DataColumn("csKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsKey)
            Me.columncsDate = New Global.System.Data.DataColumn("csDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsDate)
            Me.columncsWhen = New Global.System.Data.DataColumn("csWhen", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsWhen)
            Me.columnIsPrimary = New Global.System.Data.DataColumn("IsPrimary", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrimary)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDivisionKey}, true))
            Me.columnDivisionKey.AllowDBNull = false
            Me.columnDivisionKey.Unique = true
            Me.columnDivisionID.AllowDBNull = false
            Me.columnDivisionID.MaxLength = 10
            Me.columnDivisionName.AllowDBNull = false
            Me.columnDivisionName.MaxLength = 50
            Me.columnAddr1.AllowDBNull = false
            Me.columnAddr1.MaxLength = 50
            Me.columnAddr2.AllowDBNull = false
            Me.columnAddr2.MaxLength = 50
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 30
            Me.columnState.AllowDBNull = false
            Me.columnState.MaxLength = 2
            Me.columnZip.AllowDBNull = false
            Me.columnZip.MaxLength = 10
            Me.columnCountry.AllowDBNull = false
            Me.columnCountry.MaxLength = 10
            Me.columnPhone.AllowDBNull = false
            Me.columnPhone.MaxLength = 20
            Me.columnFax.AllowDBNull = false
            Me.columnFax.MaxLength = 20
            Me.columnEMail.MaxLength = 255
            Me.columnWebsite.MaxLength = 196
            Me.columncsCheck.AllowDBNull = false
            Me.columncsFlag.AllowDBNull = false
            Me.columncsCode.Caption = "csCode"
            Me.columnIsPrimary.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
    End Class
    
End Class
