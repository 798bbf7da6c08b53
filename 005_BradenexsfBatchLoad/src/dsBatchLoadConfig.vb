''' <summary>
''' The batch loader's settings: one Config row (source, destination, identification) and one
''' Folder row per subfolder of the source path. Saved as sfBatchLoadConfig.xml.
''' </summary>
<Serializable(), System.ComponentModel.DesignerCategory("code"), System.ComponentModel.ToolboxItem(True)>
Partial Public Class dsBatchLoadConfig
    Inherits DataSet

    ''' <summary>
    ''' Both tables are added here, so every instance has Config and Folder. The properties below
    ''' look them up by these names on each call rather than caching them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsBatchLoadConfig"
        Me.Tables.Add(New ConfigDataTable())
        Me.Tables.Add(New FolderDataTable())
    End Sub

    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return CType(Me.Tables("Config"), ConfigDataTable)
        End Get
    End Property

    Public ReadOnly Property Folder() As FolderDataTable
        Get
            Return CType(Me.Tables("Folder"), FolderDataTable)
        End Get
    End Property

    <Serializable()>
    Partial Public Class ConfigDataTable
        Inherits TypedTableBase(Of ConfigRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "Config"
            ' These column names double as the element names when the set is written to or read
            ' from XML. The typed row properties refer to them by the same strings, so a rename
            ' must be made in both places.
            Me.Columns.Add("Path", GetType(String))
            Me.Columns.Add("Mask", GetType(String))
            Me.Columns.Add("ServiceUrl", GetType(String))
            Me.Columns.Add("CopyLocal", GetType(Boolean))
            Me.Columns.Add("WithoutSep", GetType(Integer))
            Me.Columns.Add("UserName", GetType(String))
            Me.Columns.Add("UserPw", GetType(String))
            Me.Columns.Add("ServiceVersion", GetType(String))
        End Sub

        ''' <summary>
        ''' Count and Item give index access over Rows; frmPW reads the first row as Config(0). Item
        ''' throws for an index outside 0 to Count-1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ConfigRow
            Get
                Return CType(Me.Rows(index), ConfigRow)
            End Get
        End Property

        ''' <summary>
        ''' NewRow builds rows through NewRowFromBuilder, so the cast to ConfigRow holds. The row
        ''' stays detached until AddConfigRow adds it.
        ''' </summary>
        Public Function NewConfigRow() As ConfigRow
            Return CType(Me.NewRow(), ConfigRow)
        End Function

        Public Sub AddConfigRow(ByVal row As ConfigRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' CreateInstance, NewRowFromBuilder and GetRowType let DataTable operations such as Clone
        ''' and Copy produce ConfigDataTable and ConfigRow objects instead of plain ones.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New ConfigDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ConfigRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ConfigRow)
        End Function
    End Class

    <Serializable()>
    Partial Public Class FolderDataTable
        Inherits TypedTableBase(Of FolderRow)

        ''' <summary>
        ''' Same rule as the Config table: these names are the XML element names and the strings
        ''' used by FolderRow's properties.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.TableName = "Folder"
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("DocType", GetType(String))
            Me.Columns.Add("Clean", GetType(Boolean))
            Me.Columns.Add("DocTypeKey", GetType(Guid))
            Me.Columns.Add("Vendor", GetType(String))
            Me.Columns.Add("PagesPer", GetType(Integer))
            Me.Columns.Add("CatalogPath", GetType(String))
            Me.Columns.Add("RouteName", GetType(String))
            Me.Columns.Add("RouteEach", GetType(Boolean))
            Me.Columns.Add("Active", GetType(Boolean))
            ' Name is the primary key, so it cannot be null and two folders cannot share a name
            ' (adding a duplicate throws ConstraintException). The key is also what FindByName
            ' searches.
            Me.PrimaryKey = New DataColumn() {Me.Columns("Name")}
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index access over Rows, cast to FolderRow; an index outside 0 to Count-1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As FolderRow
            Get
                Return CType(Me.Rows(index), FolderRow)
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates FolderRow objects; the row is detached
        ''' until added.
        ''' </summary>
        Public Function NewFolderRow() As FolderRow
            Return CType(Me.NewRow(), FolderRow)
        End Function

        ''' <summary>
        ''' The ItemArray values must follow the column order set in the constructor. Reordering the
        ''' columns without reordering this list would put values into the wrong columns or fail
        ''' their type conversion. A name already present makes Rows.Add throw.
        ''' </summary>
        Public Overloads Function AddFolderRow(ByVal Name As String, ByVal DocType As String, ByVal Clean As Boolean, ByVal DocTypeKey As Guid, ByVal Vendor As String, ByVal PagesPer As Integer, ByVal CatalogPath As String, ByVal RouteName As String, ByVal RouteEach As Boolean, ByVal Active As Boolean) As FolderRow
            Dim row As FolderRow = Me.NewFolderRow()
            row.ItemArray = New Object() {Name, DocType, Clean, DocTypeKey, Vendor, PagesPer, CatalogPath, RouteName, RouteEach, Active}
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Looks the row up by its key; returns Nothing when no folder has that name.
        ''' </summary>
        Public Function FindByName(ByVal Name As String) As FolderRow
            Return CType(Me.Rows.Find(New Object() {Name}), FolderRow)
        End Function

        ''' <summary>
        ''' Lets Clone and Copy build FolderDataTable and FolderRow objects, as for the Config
        ''' table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New FolderDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FolderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FolderRow)
        End Function
    End Class

    ''' <summary>
    ''' Base of the typed rows: a read of a null column throws StrongTypingException.
    ''' </summary>
    Public MustInherit Class TypedRow
        Inherits DataRow

        ''' <summary>
        ''' Rows are created only through the tables' NewRowFromBuilder, which hands in the builder.
        ''' </summary>
        Protected Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Backs every getter of ConfigRow and FolderRow. A null column throws
        ''' StrongTypingException naming the column and table, so callers test the matching
        ''' Is...Null function first when a value may be missing.
        ''' </summary>
        Protected Function GetValue(ByVal column As String) As Object
            If Me.IsNull(column) Then Throw New StrongTypingException(String.Format("The value for column '{0}' in table '{1}' is DBNull.", column, Me.Table.TableName), Nothing)
            Return Me(column)
        End Function
    End Class

    Partial Public Class ConfigRow
        Inherits TypedRow

        Protected Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Path() As String
            Get
                ' Each getter goes through GetValue, so a null Path throws instead of returning
                ' Nothing. Each setter writes straight into the row, leaving the type conversion
                ' to the column.
                Return CType(GetValue("Path"), String)
            End Get
            Set(ByVal value As String)
                Me("Path") = value
            End Set
        End Property

        Public Property Mask() As String
            Get
                Return CType(GetValue("Mask"), String)
            End Get
            Set(ByVal value As String)
                Me("Mask") = value
            End Set
        End Property

        Public Property ServiceUrl() As String
            Get
                Return CType(GetValue("ServiceUrl"), String)
            End Get
            Set(ByVal value As String)
                Me("ServiceUrl") = value
            End Set
        End Property

        Public Property CopyLocal() As Boolean
            Get
                ' A Boolean or Integer getter cannot return a default for a null column; it throws
                ' like the string getters.
                Return CType(GetValue("CopyLocal"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CopyLocal") = value
            End Set
        End Property

        Public Property WithoutSep() As Integer
            Get
                Return CType(GetValue("WithoutSep"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("WithoutSep") = value
            End Set
        End Property

        Public Property UserName() As String
            Get
                Return CType(GetValue("UserName"), String)
            End Get
            Set(ByVal value As String)
                Me("UserName") = value
            End Set
        End Property

        Public Property UserPw() As String
            Get
                Return CType(GetValue("UserPw"), String)
            End Get
            Set(ByVal value As String)
                Me("UserPw") = value
            End Set
        End Property

        Public Property ServiceVersion() As String
            Get
                Return CType(GetValue("ServiceVersion"), String)
            End Get
            Set(ByVal value As String)
                Me("ServiceVersion") = value
            End Set
        End Property

        ''' <summary>
        ''' Test these before reading the matching property, which would otherwise throw on a null
        ''' value.
        ''' </summary>
        Public Function IsPathNull() As Boolean
            Return Me.IsNull("Path")
        End Function

        Public Function IsCopyLocalNull() As Boolean
            Return Me.IsNull("CopyLocal")
        End Function

        Public Function IsWithoutSepNull() As Boolean
            Return Me.IsNull("WithoutSep")
        End Function

        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull("UserName")
        End Function

        Public Function IsUserPwNull() As Boolean
            Return Me.IsNull("UserPw")
        End Function

        Public Function IsServiceVersionNull() As Boolean
            Return Me.IsNull("ServiceVersion")
        End Function
    End Class

    Partial Public Class FolderRow
        Inherits TypedRow

        Protected Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Name() As String
            Get
                ' Because Name is the primary key, it is never null in a row already added to the
                ' table.
                Return CType(GetValue("Name"), String)
            End Get
            Set(ByVal value As String)
                Me("Name") = value
            End Set
        End Property

        Public Property DocType() As String
            Get
                Return CType(GetValue("DocType"), String)
            End Get
            Set(ByVal value As String)
                Me("DocType") = value
            End Set
        End Property

        Public Property Clean() As Boolean
            Get
                Return CType(GetValue("Clean"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Clean") = value
            End Set
        End Property

        Public Property DocTypeKey() As Guid
            Get
                ' A folder without a document type key has DBNull here, so IsDocTypeKeyNull must
                ' be checked before reading; the getter never returns Guid.Empty for it.
                Return CType(GetValue("DocTypeKey"), Guid)
            End Get
            Set(ByVal value As Guid)
                Me("DocTypeKey") = value
            End Set
        End Property

        Public Property Vendor() As String
            Get
                Return CType(GetValue("Vendor"), String)
            End Get
            Set(ByVal value As String)
                Me("Vendor") = value
            End Set
        End Property

        Public Property PagesPer() As Integer
            Get
                Return CType(GetValue("PagesPer"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PagesPer") = value
            End Set
        End Property

        Public Property CatalogPath() As String
            Get
                Return CType(GetValue("CatalogPath"), String)
            End Get
            Set(ByVal value As String)
                Me("CatalogPath") = value
            End Set
        End Property

        Public Property RouteName() As String
            Get
                Return CType(GetValue("RouteName"), String)
            End Get
            Set(ByVal value As String)
                Me("RouteName") = value
            End Set
        End Property

        Public Property RouteEach() As Boolean
            Get
                Return CType(GetValue("RouteEach"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RouteEach") = value
            End Set
        End Property

        Public Property Active() As Boolean
            Get
                Return CType(GetValue("Active"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Active") = value
            End Set
        End Property

        Public Function IsDocTypeNull() As Boolean
            Return Me.IsNull("DocType")
        End Function

        Public Function IsDocTypeKeyNull() As Boolean
            Return Me.IsNull("DocTypeKey")
        End Function

        Public Function IsVendorNull() As Boolean
            Return Me.IsNull("Vendor")
        End Function

        Public Function IsCatalogPathNull() As Boolean
            Return Me.IsNull("CatalogPath")
        End Function

        Public Function IsRouteNameNull() As Boolean
            Return Me.IsNull("RouteName")
        End Function

        Public Function IsRouteEachNull() As Boolean
            Return Me.IsNull("RouteEach")
        End Function
    End Class

End Class
