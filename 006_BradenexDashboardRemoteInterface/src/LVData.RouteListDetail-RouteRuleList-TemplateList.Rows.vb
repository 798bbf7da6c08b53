' Strongly typed row classes for three tables of the LVData DataSet expose each column as a
' property that reads and writes the underlying DataRow. Each property indexes the row with a
' DataColumn object taken from the owning typed table, so lookups do not go through column names.
' A row caches that typed table when it is built. Nullable columns share one pattern: the getter
' casts the stored value and turns the InvalidCastException raised by DBNull into a
' StrongTypingException, while a paired IsXNull and SetXNull test for DBNull and store it. Callers
' should test IsXNull before reading such a column.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RouteListDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table whose column objects the two RType helpers below index with. Both
        ''' dereference it, so it must refer to the row's RouteListDetailDataTable before either one
        ''' runs.
        ''' </summary>
        Private tableRouteListDetail As RouteListDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRTypeNull() As Boolean
            ' DataRow.IsNull returns True only when the stored value is DBNull. Callers use it to
            ' guard a read that would otherwise fail on a null RType.
            Return Me.IsNull(Me.tableRouteListDetail.RTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRTypeNull()
            ' Convert.DBNull is the DBNull.Value singleton. Storing it makes IsRTypeNull return
            ' True afterwards. Like any indexer write, it raises the table's column-changing
            ' events and fails if the column disallows DBNull.
            Me(Me.tableRouteListDetail.RTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RouteRuleListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row. Every property and helper below reads its column
        ''' objects through this field, which the constructor assigns.
        ''' </summary>
        Private tableRouteRuleList As RouteRuleListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' DataRowBuilder cannot be created by outside code, so rows come from the table's
            ' row-creation methods rather than from a direct New. The constructor is Friend for
            ' that reason.
            MyBase.New(rb)
            ' The cast runs once per row so later accessors can use the typed column properties.
            ' If the row ever belonged to a table of another type, this CType would throw
            ' InvalidCastException here rather than on first access.
            Me.tableRouteRuleList = CType(Me.Table,RouteRuleListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteSpecialKey() As Global.System.Guid
            Get
                ' This getter has no try/catch, so a DBNull stored here surfaces as a bare
                ' InvalidCastException from CType instead of a StrongTypingException. No
                ' IsRouteSpecialKeyNull helper exists in this class either.
                Return CType(Me(Me.tableRouteRuleList.RouteSpecialKeyColumn),Global.System.Guid)
            End Get
            Set
                ' The indexer converts value to the column's DataType and raises the
                ' ColumnChanging and ColumnChanged events. Outside an explicit BeginEdit it also
                ' commits the change at once.
                Me(Me.tableRouteRuleList.RouteSpecialKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocTypeKey() As Global.System.Guid
            Get
                ' DocTypeKey is read without a null guard, like RouteSpecialKey, so this column is
                ' expected to hold a Guid in every row that is read this way.
                Return CType(Me(Me.tableRouteRuleList.DocTypeKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRouteRuleList.DocTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Project() As String
            Get
                ' The try wraps only the cast. The InvalidCastException that CType raises for
                ' DBNull is the single case translated below, and any other exception passes
                ' through unchanged.
                Try 
                    Return CType(Me(Me.tableRouteRuleList.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. Code
                    ' catching StrongTypingException can still inspect the underlying cast
                    ' failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a String column is not the same as calling SetProjectNull.
                ' Use SetProjectNull when IsProjectNull should report True afterwards.
                Me(Me.tableRouteRuleList.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjEntity() As String
            Get
                Try 
                    Return CType(Me(Me.tableRouteRuleList.ProjEntityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjEntity' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.ProjEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DivisionID() As String
            Get
                Try 
                    ' A getter that reads a DBNull DivisionID throws, so callers that allow a
                    ' missing division should check IsDivisionIDNull first instead of catching the
                    ' exception.
                    Return CType(Me(Me.tableRouteRuleList.DivisionIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionID' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.DivisionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableRouteRuleList.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subtype() As String
            Get
                Try 
                    ' Subtype and ProjectSubtype are separate columns with separate null flags.
                    ' Setting one never changes the other.
                    Return CType(Me(Me.tableRouteRuleList.SubtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtype' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.SubtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectSubtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableRouteRuleList.ProjectSubtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectSubtype' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.ProjectSubtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountLo() As Decimal
            Get
                Try 
                    ' The value comes back as the Decimal the column stores, so no rounding
                    ' happens here. For example, a stored 250.50 reads back as 250.50. DBNull
                    ' raises the StrongTypingException below.
                    Return CType(Me(Me.tableRouteRuleList.AmountLoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLo' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter writes only the AmountLo column and does not compare the value with
                ' AmountHi. Any ordering between the two has to be kept by the caller.
                Me(Me.tableRouteRuleList.AmountLoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountHi() As Decimal
            Get
                Try 
                    ' A row where AmountLo is set and AmountHi is DBNull is allowed. Reading
                    ' AmountHi then throws, so each bound must be checked with its own IsNull
                    ' helper.
                    Return CType(Me(Me.tableRouteRuleList.AmountHiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountHi' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.AmountHiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Priority() As Short
            Get
                Try 
                    ' The column holds a Short. A stored 5 reads back as 5, while DBNull leads to
                    ' the StrongTypingException below rather than to a default of 0.
                    Return CType(Me(Me.tableRouteRuleList.PriorityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Option Strict Off lets callers assign an Integer here without a cast. The
                ' narrowing to the column type then happens at run time when the value is stored.
                Me(Me.tableRouteRuleList.PriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UniReferenceKey() As Global.System.Guid
            Get
                Try 
                    ' A Guid getter with a null guard. Unlike RouteSpecialKey and RouteKey, a
                    ' missing UniReferenceKey is reported as StrongTypingException and can be
                    ' tested beforehand with IsUniReferenceKeyNull.
                    Return CType(Me(Me.tableRouteRuleList.UniReferenceKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniReferenceKey' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.UniReferenceKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocReference() As Global.System.Guid
            Get
                Try 
                    ' DocReference follows the same guarded pattern. Guid.Empty is an ordinary
                    ' stored value and is not treated as DBNull by IsDocReferenceNull.
                    Return CType(Me(Me.tableRouteRuleList.DocReferenceColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocReference' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.DocReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResponsibleParty() As Global.System.Guid
            Get
                Try 
                    ' ResponsibleParty and SourceContact each have their own null flag. Reading
                    ' either one without checking IsResponsiblePartyNull or IsSourceContactNull
                    ' throws when it holds DBNull.
                    Return CType(Me(Me.tableRouteRuleList.ResponsiblePartyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResponsibleParty' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.ResponsiblePartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourceContact() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRouteRuleList.SourceContactColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceContact' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.SourceContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteKey() As Global.System.Guid
            Get
                ' RouteKey has no try/catch and no IsNull helper here. A DBNull value would fail
                ' in CType with a plain InvalidCastException.
                Return CType(Me(Me.tableRouteRuleList.RouteKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRouteRuleList.RouteKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    ' Description is nullable in this table, whereas the same-named property of
                    ' TemplateListRow reads a different column in a different table.
                    Return CType(Me(Me.tableRouteRuleList.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRouteRuleList.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoRoute() As Boolean
            Get
                ' AutoRoute and Active are read without a null guard or IsNull pair. A DBNull in
                ' either one surfaces as InvalidCastException from the Boolean cast.
                Return CType(Me(Me.tableRouteRuleList.AutoRouteColumn),Boolean)
            End Get
            Set
                Me(Me.tableRouteRuleList.AutoRouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                ' Active is returned exactly as stored. Nothing in this class filters rows on it,
                ' so callers decide how inactive rows are treated.
                Return CType(Me(Me.tableRouteRuleList.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableRouteRuleList.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    ' The byte array is returned through a cast of the stored object. DBNull
                    ' produces the StrongTypingException below instead of Nothing.
                    Return CType(Me(Me.tableRouteRuleList.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'RouteRuleList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Whatever array the caller passes is stored as the column value. IsUpdateTSNull
                ' tells a DBNull apart from a stored array.
                Me(Me.tableRouteRuleList.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteListMasterRow() As RouteListMasterRow
            Get
                ' The parent is found through the relation named RouteListMasterRule in this
                ' table's ParentRelations. GetParentRow returns Nothing when no parent row has
                ' matching key values.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RouteListMasterRule")),RouteListMasterRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child-key columns of
                ' the relation. Passing Nothing sets those columns to DBNull, which detaches the
                ' row from any parent.
                Me.SetParentRow(value, Me.Table.ParentRelations("RouteListMasterRule"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectNull() As Boolean
            ' Call this before reading Project. A True result means the getter would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableRouteRuleList.ProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectNull()
            ' After this call IsProjectNull returns True and the Project getter throws until a new
            ' string is assigned.
            Me(Me.tableRouteRuleList.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjEntityNull() As Boolean
            ' Guards the ProjEntity getter in the same way IsProjectNull guards Project.
            Return Me.IsNull(Me.tableRouteRuleList.ProjEntityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjEntityNull()
            Me(Me.tableRouteRuleList.ProjEntityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDivisionIDNull() As Boolean
            ' True only for DBNull. A DivisionID holding any string, even a blank one, reports
            ' False.
            Return Me.IsNull(Me.tableRouteRuleList.DivisionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDivisionIDNull()
            Me(Me.tableRouteRuleList.DivisionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            ' Status is nullable independently of Active. A row can have DBNull Status and still
            ' return a Boolean from Active.
            Return Me.IsNull(Me.tableRouteRuleList.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableRouteRuleList.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubtypeNull() As Boolean
            ' Guards the Subtype getter only. ProjectSubtype has its own helper below.
            Return Me.IsNull(Me.tableRouteRuleList.SubtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubtypeNull()
            Me(Me.tableRouteRuleList.SubtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectSubtypeNull() As Boolean
            Return Me.IsNull(Me.tableRouteRuleList.ProjectSubtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectSubtypeNull()
            Me(Me.tableRouteRuleList.ProjectSubtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountLoNull() As Boolean
            ' The range columns are tested one at a time. For a row with AmountLo set and AmountHi
            ' null, this returns False while IsAmountHiNull returns True.
            Return Me.IsNull(Me.tableRouteRuleList.AmountLoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountLoNull()
            ' Clearing AmountLo leaves AmountHi untouched, so the two bounds can end up in
            ' different null states.
            Me(Me.tableRouteRuleList.AmountLoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountHiNull() As Boolean
            ' Check this before reading AmountHi, which otherwise throws StrongTypingException on
            ' DBNull.
            Return Me.IsNull(Me.tableRouteRuleList.AmountHiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountHiNull()
            Me(Me.tableRouteRuleList.AmountHiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPriorityNull() As Boolean
            ' When this returns True, the Priority getter throws rather than returning 0, so any
            ' default order for unset rows must be chosen by the caller.
            Return Me.IsNull(Me.tableRouteRuleList.PriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPriorityNull()
            Me(Me.tableRouteRuleList.PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUniReferenceKeyNull() As Boolean
            ' Guards the UniReferenceKey getter. A stored Guid.Empty still counts as not null.
            Return Me.IsNull(Me.tableRouteRuleList.UniReferenceKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUniReferenceKeyNull()
            Me(Me.tableRouteRuleList.UniReferenceKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocReferenceNull() As Boolean
            Return Me.IsNull(Me.tableRouteRuleList.DocReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocReferenceNull()
            Me(Me.tableRouteRuleList.DocReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsResponsiblePartyNull() As Boolean
            ' Guards ResponsibleParty, one of the nullable Guid columns. RouteKey and
            ' RouteSpecialKey have no such helper.
            Return Me.IsNull(Me.tableRouteRuleList.ResponsiblePartyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetResponsiblePartyNull()
            Me(Me.tableRouteRuleList.ResponsiblePartyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSourceContactNull() As Boolean
            ' Guards SourceContact in the same way as the other nullable Guid columns.
            Return Me.IsNull(Me.tableRouteRuleList.SourceContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSourceContactNull()
            Me(Me.tableRouteRuleList.SourceContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            ' Refers to the RouteRuleList Description column only, not to TemplateList's.
            Return Me.IsNull(Me.tableRouteRuleList.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableRouteRuleList.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            ' True when no UpdateTS array is stored. The getter would then throw
            ' StrongTypingException instead of returning Nothing.
            Return Me.IsNull(Me.tableRouteRuleList.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            ' Stores DBNull in UpdateTS, after which the getter throws until a byte array is
            ' assigned again.
            Me(Me.tableRouteRuleList.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TemplateListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached TemplateListDataTable, set once in the constructor and used by every property of
        ''' this row class.
        ''' </summary>
        Private tableTemplateList As TemplateListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached here so that TemplateKey, DocTypeKey, TemplateName,
            ' Description and DivisionID can index with its column objects.
            Me.tableTemplateList = CType(Me.Table,TemplateListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemplateKey() As Global.System.Guid
            Get
                ' TemplateKey is read without a null guard. A DBNull here fails with a plain
                ' InvalidCastException from the Guid cast.
                Return CType(Me(Me.tableTemplateList.TemplateKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTemplateList.TemplateKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocTypeKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableTemplateList.DocTypeKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableTemplateList.DocTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemplateName() As String
            Get
                ' TemplateName has no try/catch. A DBNull value fails inside CType with
                ' InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableTemplateList.TemplateNameColumn),String)
            End Get
            Set
                Me(Me.tableTemplateList.TemplateNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    ' Only Description is wrapped in this class, so it is the one TemplateList
                    ' column whose DBNull read is reported as StrongTypingException.
                    Return CType(Me(Me.tableTemplateList.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names table TemplateList, which tells this failure apart from
                    ' the identical message for RouteRuleList's Description.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'TemplateList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemplateList.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DivisionID() As String
            Get
                ' Unlike RouteRuleListRow.DivisionID, this getter has no try/catch, so a DBNull
                ' here fails with InvalidCastException instead of StrongTypingException.
                Return CType(Me(Me.tableTemplateList.DivisionIDColumn),String)
            End Get
            Set
                ' The indexer write converts value to the column type and raises column-change
                ' events. No IsDivisionIDNull pair exists for this table.
                Me(Me.tableTemplateList.DivisionIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
