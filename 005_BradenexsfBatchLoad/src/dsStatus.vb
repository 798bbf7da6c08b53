''' <summary>
''' The counts shown in the main window's status grid, one StatusLine per kind of outcome.
''' </summary>
<Serializable(), System.ComponentModel.DesignerCategory("code"), System.ComponentModel.ToolboxItem(True)>
Partial Public Class dsStatus
    Inherits DataSet

    ''' <summary>
    ''' The single StatusLine table is added here, so the StatusLine property always finds it on a
    ''' new instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsStatus"
        Me.Tables.Add(New StatusLineDataTable())
    End Sub

    Public ReadOnly Property StatusLine() As StatusLineDataTable
        Get
            Return CType(Me.Tables("StatusLine"), StatusLineDataTable)
        End Get
    End Property

    <Serializable()>
    Partial Public Class StatusLineDataTable
        Inherits TypedTableBase(Of StatusLineRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "StatusLine"
            ' Row properties read these columns by the same strings, so names must stay in step
            ' with StatusLineRow.
            Me.Columns.Add("SeqID", GetType(String))
            Me.Columns.Add("Label", GetType(String))
            Me.Columns.Add("Value", GetType(Integer))
            Me.Columns.Add("active", GetType(Boolean))
            ' SeqID is the primary key: it cannot be null, must be unique across lines, and is
            ' what FindBySeqID searches.
            Me.PrimaryKey = New DataColumn() {Me.Columns("SeqID")}
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' ItemArray values follow the column order SeqID, Label, Value, active. Adding a second
        ''' line with an existing SeqID throws ConstraintException.
        ''' </summary>
        Public Function AddStatusLineRow(ByVal SeqID As String, ByVal Label As String, ByVal Value As Integer, ByVal active As Boolean) As StatusLineRow
            Dim row As StatusLineRow = CType(Me.NewRow(), StatusLineRow)
            row.ItemArray = New Object() {SeqID, Label, Value, active}
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns Nothing when no line has that SeqID, so callers can decide whether to add one.
        ''' </summary>
        Public Function FindBySeqID(ByVal SeqID As String) As StatusLineRow
            Return CType(Me.Rows.Find(New Object() {SeqID}), StatusLineRow)
        End Function

        ''' <summary>
        ''' Lets Clone and Copy build StatusLineDataTable and StatusLineRow objects instead of plain
        ''' ones.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New StatusLineDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New StatusLineRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(StatusLineRow)
        End Function
    End Class

    Partial Public Class StatusLineRow
        Inherits DataRow

        ''' <summary>
        ''' Created only through the table's NewRowFromBuilder.
        ''' </summary>
        Protected Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property SeqID() As String
            Get
                ' These getters cast the raw value with no null test, so reading a null column
                ' throws InvalidCastException. That differs from the StrongTypingException raised
                ' by dsBatchLoadConfig's rows.
                Return CType(Me("SeqID"), String)
            End Get
            Set(ByVal value As String)
                Me("SeqID") = value
            End Set
        End Property

        Public Property Label() As String
            Get
                Return CType(Me("Label"), String)
            End Get
            Set(ByVal value As String)
                Me("Label") = value
            End Set
        End Property

        Public Property Value() As Integer
            Get
                ' Value is an Integer column, so a row added without a count cannot be read here
                ' until one is set.
                Return CType(Me("Value"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Value") = value
            End Set
        End Property

        Public Property active() As Boolean
            Get
                Return CType(Me("active"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("active") = value
            End Set
        End Property
    End Class

End Class
