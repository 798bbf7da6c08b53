' Holds project team-list rows inside the PMData data set as a typed DataTable with named columns.
' InitClass creates the columns in a fixed order, sets their null, read-only and caption rules,
' and makes UserProjectKey the primary key. InitVars rebinds the column fields by name, and Clone
' depends on that rebinding. Rows come from NewRow, which goes through NewRowFromBuilder so every
' row is a ProjectTeamListRow; AddProjectTeamListRow fills one from an ordered value list. Row
' events pass through the On... overrides, which run the base handling and then raise the typed
' events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class ProjectTeamListDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each xxxColumn property returns a field that InitClass or InitVars assigned, so its
        ''' value is only as current as the last of those calls; callers use the DataColumn as a key
        ''' into row values. DebuggerNonUserCode makes the debugger step over these accessors by
        ''' default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csAmountColumn() As DataColumn
            Get
                Return Me.columncsAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csValueColumn() As DataColumn
            Get
                Return Me.columncsValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csQtyColumn() As DataColumn
            Get
                Return Me.columncsQty
            End Get
        End Property
        
        ''' <summary>
        ''' csNumber is the only Int32 column; csAmount, csValue and csQty are Decimal, so
        ''' whole-number and money-like values live in different columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csNumberColumn() As DataColumn
            Get
                Return Me.columncsNumber
            End Get
        End Property
        
        ''' <summary>
        ''' csCheck and csFlag disallow DBNull (InitClass), so any row with one of these missing
        ''' fails when it is added or edited.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csCheckColumn() As DataColumn
            Get
                Return Me.columncsCheck
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csFlagColumn() As DataColumn
            Get
                Return Me.columncsFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csNoteColumn() As DataColumn
            Get
                Return Me.columncsNote
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csCodeColumn() As DataColumn
            Get
                Return Me.columncsCode
            End Get
        End Property
        
        ''' <summary>
        ''' The csStringNNN columns are all plain String columns in InitClass with no MaxLength set,
        ''' so the digits in their names impose no limit here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString016Column() As DataColumn
            Get
                Return Me.columncsString016
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString030Column() As DataColumn
            Get
                Return Me.columncsString030
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString040Column() As DataColumn
            Get
                Return Me.columncsString040
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString050Column() As DataColumn
            Get
                Return Me.columncsString050
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString060Column() As DataColumn
            Get
                Return Me.columncsString060
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString080Column() As DataColumn
            Get
                Return Me.columncsString080
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString100Column() As DataColumn
            Get
                Return Me.columncsString100
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString120Column() As DataColumn
            Get
                Return Me.columncsString120
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString240Column() As DataColumn
            Get
                Return Me.columncsString240
            End Get
        End Property
        
        ''' <summary>
        ''' csContactKey and csKey are Guid columns that allow DBNull, unlike UserProjectKey and
        ''' UserKey.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csContactKeyColumn() As DataColumn
            Get
                Return Me.columncsContactKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csKeyColumn() As DataColumn
            Get
                Return Me.columncsKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csDateColumn() As DataColumn
            Get
                Return Me.columncsDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csWhenColumn() As DataColumn
            Get
                Return Me.columncsWhen
            End Get
        End Property
        
        ''' <summary>
        ''' PictureURL is marked ReadOnly in InitClass, so its value is meant to come from loaded
        ''' data rather than later edits through the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PictureURLColumn() As DataColumn
            Get
                Return Me.columnPictureURL
            End Get
        End Property
        
        ''' <summary>
        ''' UpdateTS is the only Byte() column and is also ReadOnly; AddProjectTeamListRow still
        ''' takes it as its last argument to fill the matching slot of ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from property grids. The value is Rows.Count, which still
        ''' includes rows marked Deleted until their changes are accepted, so it can exceed the
        ''' number of live rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' An empty table gives 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property: table(i) returns the i-th row already cast to the typed row class. An
        ''' index outside 0 to Count-1 throws from the Rows collection rather than returning
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PMData.ProjectTeamListRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row created by this table a
                ' ProjectTeamListRow.
                Return CType(Me.Rows(index),PMData.ProjectTeamListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events carry the typed row and the DataRowAction, so handlers need no
        ''' cast; each is raised by the matching On... override below after the base DataTable
        ''' event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectTeamListRowChanging As PMData.ProjectTeamListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectTeamListRowChanged As PMData.ProjectTeamListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectTeamListRowDeleting As PMData.ProjectTeamListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectTeamListRowDeleted As PMData.ProjectTeamListRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller already built, normally from NewProjectTeamListRow. The row must
        ''' belong to this table and not yet be attached; a duplicate UserProjectKey or a DBNull in
        ''' a non-null column makes Rows.Add throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProjectTeamListRow(ByVal row As PMData.ProjectTeamListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, then returns it so the caller can read
        ''' back values. The parameter order must match the column order of InitClass, because the
        ''' values go in by position rather than by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjectTeamListRow( _
                    ByVal UserProjectKey As System.Guid,  _
                    ByVal UserKey As System.Guid,  _
                    ByVal UserName As String,  _
                    ByVal Title As String,  _
                    ByVal Company As String,  _
                    ByVal email As String,  _
                    ByVal UsePhone As String,  _
                    ByVal Phone As String,  _
                    ByVal Cell As String,  _
                    ByVal FamiliarName As String,  _
                    ByVal ContactProject As String,  _
                    ByVal RoleDescription As String,  _
                    ByVal Responsibility As System.Guid,  _
                    ByVal RoleName As String,  _
                    ByVal Starting As Date,  _
                    ByVal Ending As Date,  _
                    ByVal TeamList As Boolean,  _
                    ByVal IsPublic As Boolean,  _
                    ByVal Active As Boolean,  _
                    ByVal UserNotPublic As Boolean,  _
                    ByVal UserNotActive As Boolean,  _
                    ByVal WebURL As String,  _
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
                    ByVal PictureURL As String,  _
                    ByVal UpdateTS() As Byte) As PMData.ProjectTeamListRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds and the row
            ' starts detached with default values.
            Dim rowProjectTeamListRow As PMData.ProjectTeamListRow = CType(Me.NewRow,PMData.ProjectTeamListRow)
            ' The 45 values line up one-to-one with the 45 columns InitClass adds. For example,
            ' index 0 is UserProjectKey, index 2 is UserName, index 25 is csNumber and index 44 is
            ' UpdateTS, so moving a parameter without moving its column shifts every later value
            ' into the wrong column.
            Dim columnValuesArray() As Object = New Object() {UserProjectKey, UserKey, UserName, Title, Company, email, UsePhone, Phone, Cell, FamiliarName, ContactProject, RoleDescription, Responsibility, RoleName, Starting, Ending, TeamList, IsPublic, Active, UserNotPublic, UserNotActive, WebURL, csAmount, csValue, csQty, csNumber, csCheck, csFlag, csNote, csCode, csString016, csString030, csString040, csString050, csString060, csString080, csString100, csString120, csString240, csContactKey, csKey, csDate, csWhen, PictureURL, UpdateTS}
            ' ItemArray converts each value to its column's type and throws if a value can't be
            ' converted, before anything is added to the table.
            rowProjectTeamListRow.ItemArray = columnValuesArray
            ' Adding enforces the constraints from InitClass. A UserProjectKey already in the
            ' table throws ConstraintException, and a null UserName fails the non-null check, so
            ' on failure no row is attached.
            Me.Rows.Add(rowProjectTeamListRow)
            ' The returned row is now Added and attached, and the ProjectTeamListRowChanging and
            ' ProjectTeamListRowChanged events have already fired for it.
            Return rowProjectTeamListRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key that InitClass declares on UserProjectKey. It returns
        ''' Nothing when no row has that key, so callers must test the result before use.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUserProjectKey(ByVal UserProjectKey As System.Guid) As PMData.ProjectTeamListRow
            ' Rows.Find needs a primary key to exist; the one-element array matches the single key
            ' column.
            Return CType(Me.Rows.Find(New Object() {UserProjectKey}),PMData.ProjectTeamListRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the table directly. Items come out as DataRow objects that can be
        ''' cast to ProjectTeamListRow, and rows marked Deleted are included like any other Rows
        ''' entry.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without data. The base Clone builds the new instance through
        ''' CreateInstance and copies the columns into it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As PMData.ProjectTeamListDataTable = CType(MyBase.Clone,PMData.ProjectTeamListDataTable)
            ' Without InitVars the column fields of the copy would not point at its own DataColumn
            ' objects, and its typed column properties would return the wrong columns or Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base DataTable copying methods a new instance of this typed class instead of a
        ''' plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New PMData.ProjectTeamListDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field to the column of the same name in this table's Columns. This
        ''' is needed whenever the columns were built by the base class, as in Clone, rather than by
        ''' InitClass. A name missing from Columns leaves its field Nothing rather than throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUserProjectKey = MyBase.Columns("UserProjectKey")
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnCompany = MyBase.Columns("Company")
            ' The lookup key is the exact column name, lowercase "email", as created in InitClass;
            ' renaming a column in one place and not the other leaves this field Nothing.
            Me.columnemail = MyBase.Columns("email")
            Me.columnUsePhone = MyBase.Columns("UsePhone")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnFamiliarName = MyBase.Columns("FamiliarName")
            Me.columnContactProject = MyBase.Columns("ContactProject")
            Me.columnRoleDescription = MyBase.Columns("RoleDescription")
            Me.columnResponsibility = MyBase.Columns("Responsibility")
            Me.columnRoleName = MyBase.Columns("RoleName")
            Me.columnStarting = MyBase.Columns("Starting")
            Me.columnEnding = MyBase.Columns("Ending")
            Me.columnTeamList = MyBase.Columns("TeamList")
            Me.columnIsPublic = MyBase.Columns("IsPublic")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUserNotPublic = MyBase.Columns("UserNotPublic")
            Me.columnUserNotActive = MyBase.Columns("UserNotActive")
            Me.columnWebURL = MyBase.Columns("WebURL")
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
            Me.columnPictureURL = MyBase.Columns("PictureURL")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        ''' <summary>
        ''' Defines the schema. The order of the Columns.Add calls fixes each column's ordinal,
        ''' which the ItemArray assignment in AddProjectTeamListRow relies on. The constraint and
        ''' null/read-only rules at the end apply to every row added afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Element mapping means each column is written as a child element, not an attribute,
            ' when the data set is serialized to XML.
            Me.columnUserProjectKey = New DataColumn("UserProjectKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserProjectKey)
            Me.columnUserKey = New DataColumn("UserKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnUserName = New DataColumn("UserName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnTitle = New DataColumn("Title", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnCompany = New DataColumn("Company", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnemail = New DataColumn("email", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnUsePhone = New DataColumn("UsePhone", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePhone)
            Me.columnPhone = New DataColumn("Phone", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnCell = New DataColumn("Cell", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnFamiliarName = New DataColumn("FamiliarName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamiliarName)
            Me.columnContactProject = New DataColumn("ContactProject", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactProject)
            Me.columnRoleDescription = New DataColumn("RoleDescription", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleDescription)
            Me.columnResponsibility = New DataColumn("Responsibility", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsibility)
            Me.columnRoleName = New DataColumn("RoleName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleName)
            Me.columnStarting = New DataColumn("Starting", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStarting)
            Me.columnEnding = New DataColumn("Ending", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnding)
            Me.columnTeamList = New DataColumn("TeamList", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeamList)
            Me.columnIsPublic = New DataColumn("IsPublic", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPublic)
            Me.columnActive = New DataColumn("Active", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUserNotPublic = New DataColumn("UserNotPublic", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserNotPublic)
            Me.columnUserNotActive = New DataColumn("UserNotActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserNotActive)
            Me.columnWebURL = New DataColumn("WebURL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebURL)
            Me.columncsAmount = New DataColumn("csAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsAmount)
            Me.columncsValue = New DataColumn("csValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsValue)
            Me.columncsQty = New DataColumn("csQty", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsQty)
            Me.columncsNumber = New DataColumn("csNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNumber)
            Me.columncsCheck = New DataColumn("csCheck", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCheck)
            Me.columncsFlag = New DataColumn("csFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsFlag)
            Me.columncsNote = New DataColumn("csNote", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNote)
            Me.columncsCode = New DataColumn("csCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCode)
            Me.columncsString016 = New DataColumn("csString016", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString016)
            Me.columncsString030 = New DataColumn("csString030", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString030)
            Me.columncsString040 = New DataColumn("csString040", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString040)
            Me.columncsString050 = New DataColumn("csString050", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString050)
            Me.columncsString060 = New DataColumn("csString060", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString060)
            Me.columncsString080 = New DataColumn("csString080", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString080)
            Me.columncsString100 = New DataColumn("csString100", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString100)
            Me.columncsString120 = New DataColumn("csString120", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString120)
            Me.columncsString240 = New DataColumn("csString240", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString240)
            Me.columncsContactKey = New DataColumn("csContactKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsContactKey)
            Me.columncsKey = New DataColumn("csKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsKey)
            Me.columncsDate = New DataColumn("csDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsDate)
            Me.columncsWhen = New DataColumn("csWhen", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsWhen)
            Me.columnPictureURL = New DataColumn("PictureURL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPictureURL)
            ' Byte() lets the column hold a binary value of any length with no conversion.
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The True argument makes this unique constraint the table's primary key, which
            ' Rows.Find in FindByUserProjectKey requires.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnUserProjectKey}, true))
            ' The key may not be DBNull, so each row needs a UserProjectKey before it can be
            ' added.
            Me.columnUserProjectKey.AllowDBNull = false
            ' Unique restates the constraint above at column level; together with AllowDBNull
            ' False it gives the rule that every row has exactly one distinct UserProjectKey.
            Me.columnUserProjectKey.Unique = true
            ' UserKey and UserName must have values, but duplicates of them are allowed across
            ' rows.
            Me.columnUserKey.AllowDBNull = false
            Me.columnUserName.AllowDBNull = false
            ' Title, Company and UsePhone become read-only, so they are meant to be filled from
            ' loaded data or at creation, not edited later through the row.
            Me.columnTitle.ReadOnly = true
            Me.columnCompany.ReadOnly = true
            Me.columnUsePhone.ReadOnly = true
            ' A Caption changes only the display label; InitVars and the typed properties still
            ' find the column by its ColumnName, so lookups are unaffected.
            Me.columnRoleDescription.Caption = "ContactProject"
            Me.columnEnding.Caption = "Starting"
            ' The flag columns TeamList, IsPublic and Active must each be True or False on every
            ' row; DBNull is refused.
            Me.columnTeamList.AllowDBNull = false
            Me.columnIsPublic.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            ' UserNotPublic and UserNotActive are both non-null and read-only, so their values
            ' must be present when the row is created and are not meant to change afterwards.
            Me.columnUserNotPublic.AllowDBNull = false
            Me.columnUserNotPublic.ReadOnly = true
            Me.columnUserNotActive.AllowDBNull = false
            Me.columnUserNotActive.ReadOnly = true
            Me.columncsCheck.AllowDBNull = false
            Me.columncsFlag.AllowDBNull = false
            ' Here the caption equals the column name, so it changes nothing.
            Me.columncsCode.Caption = "csCode"
            Me.columnPictureURL.ReadOnly = true
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with the table's schema and defaults. It is not in the table
        ''' until AddProjectTeamListRow(row) or Rows.Add is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjectTeamListRow() As PMData.ProjectTeamListRow
            Return CType(Me.NewRow,PMData.ProjectTeamListRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it makes a row, so every row in this table is a
        ''' ProjectTeamListRow; the typed casts in Item and the event overrides rely on this.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New PMData.ProjectTeamListRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row class to use when it builds row arrays, for example the result
        ''' of Select.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(PMData.ProjectTeamListRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so plain RowChanged handlers on the DataTable run before the
        ''' typed ProjectTeamListRowChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' ProjectTeamListRowChangedEvent is the delegate Visual Basic keeps behind the event;
            ' checking it avoids building the event-args object when nobody is subscribed.
            If (Not (Me.ProjectTeamListRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectTeamListRowChanged(Me, New PMData.ProjectTeamListRowChangeEvent(CType(e.Row,PMData.ProjectTeamListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed, so an exception thrown by a typed handler propagates
        ''' out of the row operation that caused it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectTeamListRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectTeamListRowChanging(Me, New PMData.ProjectTeamListRowChangeEvent(CType(e.Row,PMData.ProjectTeamListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked Deleted. The row's current values can no longer be read at
        ''' that point, so handlers should use the row's original version or only its state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectTeamListRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectTeamListRowDeleted(Me, New PMData.ProjectTeamListRowChangeEvent(CType(e.Row,PMData.ProjectTeamListRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
