Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectFBDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetProjectPeriodMatzRows() As ProjectPeriodMatzRow()
            If (Me.Table.ChildRelations("ProjectFBDetail_ProjectPeriodMatz") Is Nothing) Then
                Return New ProjectPeriodMatzRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProjectFBDetail_ProjectPeriodMatz")),ProjectPeriodMatzRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocAccessRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocAccess As DocAccessDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocAccess = CType(Me.Table,DocAccessDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UCName As String
            Get
                Return CType(Me(Me.tableDocAccess.UCNameColumn),String)
            End Get
            Set
                Me(Me.tableDocAccess.UCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Permit As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocAccess.PermitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permit' in table 'DocAccess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAccess.PermitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uiEntryEnabled As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocAccess.uiEntryEnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uiEntryEnabled' in table 'DocAccess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAccess.uiEntryEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property keyValue As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocAccess.keyValueColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'keyValue' in table 'DocAccess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAccess.keyValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property auxValue As String
            Get
                Try 
                    Return CType(Me(Me.tableDocAccess.auxValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'auxValue' in table 'DocAccess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAccess.auxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPermitNull() As Boolean
            Return Me.IsNull(Me.tableDocAccess.PermitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPermitNull()
            Me(Me.tableDocAccess.PermitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsuiEntryEnabledNull() As Boolean
            Return Me.IsNull(Me.tableDocAccess.uiEntryEnabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetuiEntryEnabledNull()
            Me(Me.tableDocAccess.uiEntryEnabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskeyValueNull() As Boolean
            Return Me.IsNull(Me.tableDocAccess.keyValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkeyValueNull()
            Me(Me.tableDocAccess.keyValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsauxValueNull() As Boolean
            Return Me.IsNull(Me.tableDocAccess.auxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetauxValueNull()
            Me(Me.tableDocAccess.auxValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocAlertRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocAlert As DocAlertDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocAlert = CType(Me.Table,DocAlertDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocAlertKey As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocAlert.DocAlertKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocAlert.DocAlertKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocAlert.DocMasterKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocAlert.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlertTypeKey As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocAlert.AlertTypeKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocAlert.AlertTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlertToRole As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocAlert.AlertToRoleColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlertToRole' in table 'DocAlert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAlert.AlertToRoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlertName As String
            Get
                Return CType(Me(Me.tableDocAlert.AlertNameColumn),String)
            End Get
            Set
                Me(Me.tableDocAlert.AlertNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Recurs As String
            Get
                Return CType(Me(Me.tableDocAlert.RecursColumn),String)
            End Get
            Set
                Me(Me.tableDocAlert.RecursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeadTime As Short
            Get
                Return CType(Me(Me.tableDocAlert.LeadTimeColumn),Short)
            End Get
            Set
                Me(Me.tableDocAlert.LeadTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlertDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocAlert.AlertDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlertDate' in table 'DocAlert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAlert.AlertDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastAlertWas As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocAlert.LastAlertWasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastAlertWas' in table 'DocAlert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAlert.LastAlertWasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NextAlertAfter As Date
            Get
                Return CType(Me(Me.tableDocAlert.NextAlertAfterColumn),Date)
            End Get
            Set
                Me(Me.tableDocAlert.NextAlertAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AsSubscribed As Boolean
            Get
                Return CType(Me(Me.tableDocAlert.AsSubscribedColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAlert.AsSubscribedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeRoutees As Boolean
            Get
                Return CType(Me(Me.tableDocAlert.IncludeRouteesColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAlert.IncludeRouteesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active As Boolean
            Get
                Return CType(Me(Me.tableDocAlert.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAlert.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocAlert.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'DocAlert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocAlert.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sequence As Short
            Get
                Return CType(Me(Me.tableDocAlert.SequenceColumn),Short)
            End Get
            Set
                Me(Me.tableDocAlert.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditName As Boolean
            Get
                Return CType(Me(Me.tableDocAlert.EditNameColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAlert.EditNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowDate As Boolean
            Get
                Return CType(Me(Me.tableDocAlert.ShowDateColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAlert.ShowDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowsRecur As Boolean
            Get
                Return CType(Me(Me.tableDocAlert.AllowsRecurColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAlert.AllowsRecurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowsLeadTime As Boolean
            Get
                Return CType(Me(Me.tableDocAlert.AllowsLeadTimeColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocAlert.AllowsLeadTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterDetailRow As DocMasterDetailRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocMasterAlerts")),DocMasterDetailRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocMasterAlerts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlertToRoleNull() As Boolean
            Return Me.IsNull(Me.tableDocAlert.AlertToRoleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlertToRoleNull()
            Me(Me.tableDocAlert.AlertToRoleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlertDateNull() As Boolean
            Return Me.IsNull(Me.tableDocAlert.AlertDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlertDateNull()
            Me(Me.tableDocAlert.AlertDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastAlertWasNull() As Boolean
            Return Me.IsNull(Me.tableDocAlert.LastAlertWasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastAlertWasNull()
            Me(Me.tableDocAlert.LastAlertWasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocAlert.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocAlert.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CommentListRow
        Inherits Global.System.Data.DataRow
        
        Private tableCommentList As CommentListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCommentList = CType(Me.Table,CommentListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocCommentKey As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableCommentList.DocCommentKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCommentList.DocCommentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TopicKey As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableCommentList.TopicKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCommentList.TopicKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromUser As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableCommentList.FromUserColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCommentList.FromUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note As String
            Get
                Return CType(Me(Me.tableCommentList.NoteColumn),String)
            End Get
            Set
                Me(Me.tableCommentList.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cost As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCommentList.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'CommentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommentList.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stage As Short
            Get
                Return CType(Me(Me.tableCommentList.StageColumn),Short)
            End Get
            Set
                Me(Me.tableCommentList.StageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Created As Date
            Get
                Return CType(Me(Me.tableCommentList.CreatedColumn),Date)
            End Get
            Set
                Me(Me.tableCommentList.CreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csAmount As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCommentList.csAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csAmount' in table 'CommentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommentList.csAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csValue As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCommentList.csValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csValue' in table 'CommentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommentList.csValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csQty As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCommentList.csQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csQty' in table 'CommentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommentList.csQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNumber As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommentList.csNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNumber' in table 'CommentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommentList.csNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCheck As Boolean
            Get
                Return CType(Me(Me.tableCommentList.csCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tableCommentList.csCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csFlag As Boolean
            Get
                Return CType(Me(Me.tableCommentList.csFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableCommentList.csFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNote As String
            Get
                Try 
                    Return CType(Me(Me.tableCommentList.csNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNote' in table 'CommentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommentList.csNoteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
