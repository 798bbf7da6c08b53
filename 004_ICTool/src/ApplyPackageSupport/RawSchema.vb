Namespace Global.Bradenex.ApplyPackageSupport

    ''' <summary>
    ''' The data of an update package. A package is an XML file whose root element is RawSchema and
    ''' whose child elements are its items, one element per row, named after the collection they
    ''' belong to (xsfScreen, DeltaMNU, CSTList, CSTPackage, CSTData, UpdateSetting, SQLScript,
    ''' PackageFile). The collections the engine reads as typed rows are declared here; any other
    ''' collection is added from the file when it is loaded.
    ''' </summary>
    <Serializable()>
    Partial Public Class RawSchema
        Inherits DataSet

        ''' <summary>
        ''' These hold the two typed tables created in the constructor, and the same objects are
        ''' added to Tables. Package rows whose element name matches a table name are therefore read
        ''' through these typed tables.
        ''' </summary>
        Private tablexsfScreen As xsfScreenDataTable
        Private tableDeltaMNU As DeltaMNUDataTable

        ''' <summary>
        ''' DataSetName matches the package's root element. Each typed table is added under the
        ''' element name it stands for, so changing a TableName would separate that table from its
        ''' package items.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            DataSetName = "RawSchema"
            tablexsfScreen = New xsfScreenDataTable()
            Tables.Add(tablexsfScreen)
            tableDeltaMNU = New DeltaMNUDataTable()
            Tables.Add(tableDeltaMNU)
        End Sub

        ''' <summary>
        ''' Returns the table object created in the constructor, the same one listed in Tables under
        ''' the name "xsfScreen".
        ''' </summary>
        Public ReadOnly Property xsfScreen As xsfScreenDataTable
            Get
                Return tablexsfScreen
            End Get
        End Property

        Public ReadOnly Property DeltaMNU As DeltaMNUDataTable
            Get
                Return tableDeltaMNU
            End Get
        End Property

        ''' <summary>Screens to register in the system database, with the program file in APPDATA.</summary>
        Public Class xsfScreenDataTable
            Inherits TypedTableBase(Of xsfScreenRow)

            Public Sub New()
                MyBase.New()
                TableName = "xsfScreen"
                ' Every xsfScreen column is a string with the empty string as its default. A newly
                ' created row therefore reads as "" rather than DBNull, and the CStr getters below
                ' work on it.
                For Each col As String In {"number", "name", "ScreenType", "Module", "AutoPermit", "VersionString", "APPDATA", "EncodeMethod"}
                    Columns.Add(col, GetType(String)).DefaultValue = String.Empty
                Next
            End Sub

            ''' <summary>
            ''' Makes the table build xsfScreenRow objects, so its rows can be cast to the typed
            ''' row. GetRowType below must name the same class.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New xsfScreenRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Type
                Return GetType(xsfScreenRow)
            End Function
        End Class

        ''' <summary>
        ''' Gives typed access to one xsfScreen row. Each property reads and writes the column of
        ''' the same name, as a string.
        ''' </summary>
        Public Class xsfScreenRow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property number As String
                Get
                    ' A column explicitly set to DBNull makes CStr throw InvalidCastException.
                    ' Only the empty-string default set up by the table keeps fresh rows readable.
                    Return CStr(Me("number"))
                End Get
                Set(value As String)
                    Me("number") = value
                End Set
            End Property

            Public Property name As String
                Get
                    Return CStr(Me("name"))
                End Get
                Set(value As String)
                    Me("name") = value
                End Set
            End Property

            Public Property ScreenType As String
                Get
                    Return CStr(Me("ScreenType"))
                End Get
                Set(value As String)
                    Me("ScreenType") = value
                End Set
            End Property

            ''' <summary>
            ''' The name is bracketed because Module is a Visual Basic keyword; the column it reads
            ''' is still named "Module".
            ''' </summary>
            Public Property [Module] As String
                Get
                    Return CStr(Me("Module"))
                End Get
                Set(value As String)
                    Me("Module") = value
                End Set
            End Property

            Public Property AutoPermit As String
                Get
                    Return CStr(Me("AutoPermit"))
                End Get
                Set(value As String)
                    Me("AutoPermit") = value
                End Set
            End Property

            Public Property VersionString As String
                Get
                    Return CStr(Me("VersionString"))
                End Get
                Set(value As String)
                    Me("VersionString") = value
                End Set
            End Property

            Public Property APPDATA As String
                Get
                    Return CStr(Me("APPDATA"))
                End Get
                Set(value As String)
                    Me("APPDATA") = value
                End Set
            End Property

            ''' <summary>
            ''' Held as text. When such a value reaches the engine's DecodeBase64, TXT means plain
            ''' text, GZ or GZIP means gzip inside base64, and any other value, the empty default
            ''' included, means plain base64.
            ''' </summary>
            Public Property EncodeMethod As String
                Get
                    Return CStr(Me("EncodeMethod"))
                End Get
                Set(value As String)
                    Me("EncodeMethod") = value
                End Set
            End Property
        End Class

        ''' <summary>Menu changes; their columns come from the package file.</summary>
        Public Class DeltaMNUDataTable
            Inherits TypedTableBase(Of DeltaMNURow)

            ''' <summary>
            ''' No columns are declared here. Reading a package with schema inference adds whatever
            ''' columns the DeltaMNU elements carry, so the set of columns varies from one package
            ''' to the next.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                TableName = "DeltaMNU"
            End Sub

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New DeltaMNURow(builder)
            End Function

            Protected Overrides Function GetRowType() As Type
                Return GetType(DeltaMNURow)
            End Function
        End Class

        ''' <summary>
        ''' The row has no typed properties because its columns are only known after a package is
        ''' read. Its values are reached by column name through the DataRow indexer, and callers
        ''' should check that a column exists first.
        ''' </summary>
        Public Class DeltaMNURow
            Inherits DataRow

            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

    End Class

End Namespace
