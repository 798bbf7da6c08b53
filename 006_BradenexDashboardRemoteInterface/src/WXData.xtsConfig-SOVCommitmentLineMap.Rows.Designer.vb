Option Strict Off
Option Explicit On

Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class xtsKeyMapRow
        Inherits Global.System.Data.DataRow
        
        Private tablextsKeyMap As xtsKeyMapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tablextsKeyMap.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class xtsConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tablextsConfig As xtsConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablextsConfig = CType(Me.Table,xtsConfigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XTSValueKey() As Global.System.Guid
            Get
                Dim value As Object
                value = Me(Me.tablextsConfig.XTSValueKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tablextsConfig.XTSValueKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartnerType() As String
            Get
                Return CType(Me(Me.tablextsConfig.PartnerTypeColumn),String)
            End Get
            Set
                Me(Me.tablextsConfig.PartnerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValueName() As String
            Get
                Return CType(Me(Me.tablextsConfig.ValueNameColumn),String)
            End Get
            Set
                Me(Me.tablextsConfig.ValueNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValueType() As String
            Get
                Return CType(Me(Me.tablextsConfig.ValueTypeColumn),String)
            End Get
            Set
                Me(Me.tablextsConfig.ValueTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValueLength() As Short
            Get
                Return CType(Me(Me.tablextsConfig.ValueLengthColumn),Short)
            End Get
            Set
                Me(Me.tablextsConfig.ValueLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Value() As String
            Get
                Return CType(Me(Me.tablextsConfig.ValueColumn),String)
            End Get
            Set
                Me(Me.tablextsConfig.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablextsConfig.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'xtsConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablextsConfig.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tablextsConfig.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tablextsConfig.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SOVCommitmentLineMapRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOVCommitmentLineMap As SOVCommitmentLineMapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOVCommitmentLineMap = CType(Me.Table,SOVCommitmentLineMapDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowType() As String
            Get
                Return CType(Me(Me.tableSOVCommitmentLineMap.RowTypeColumn),String)
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.RowTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.LineDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineDescription' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.LineDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.ExpenseAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpenseAmount' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.ExpenseAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.WorkAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkAmount' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.WorkAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StoredAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.StoredAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoredAmount' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.StoredAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubtotalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.SubtotalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubtotalCode' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.SubtotalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetentionPct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.RetentionPctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetentionPct' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.RetentionPctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.LineIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineID' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.LineIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsMapped() As Boolean
            Get
                Return CType(Me(Me.tableSOVCommitmentLineMap.IsMappedColumn),Boolean)
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.IsMappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourceCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.SourceCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceCount' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.SourceCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParentItemKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.ParentItemKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentItemKey' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.ParentItemKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property scDocItemKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.scDocItemKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scDocItemKey' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.scDocItemKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScDocKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.ScDocKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScDocKey' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.ScDocKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.ciKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciKey' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.ciKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coDITKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSOVCommitmentLineMap.coDITKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coDITKey' in table 'SOVCommitmentLineMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOVCommitmentLineMap.coDITKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLineDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.LineDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLineDescriptionNull()
            Me(Me.tableSOVCommitmentLineMap.LineDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExpenseAmountNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.ExpenseAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExpenseAmountNull()
            Me(Me.tableSOVCommitmentLineMap.ExpenseAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWorkAmountNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.WorkAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkAmountNull()
            Me(Me.tableSOVCommitmentLineMap.WorkAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStoredAmountNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.StoredAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStoredAmountNull()
            Me(Me.tableSOVCommitmentLineMap.StoredAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubtotalCodeNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.SubtotalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubtotalCodeNull()
            Me(Me.tableSOVCommitmentLineMap.SubtotalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRetentionPctNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.RetentionPctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRetentionPctNull()
            Me(Me.tableSOVCommitmentLineMap.RetentionPctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLineIDNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.LineIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLineIDNull()
            Me(Me.tableSOVCommitmentLineMap.LineIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSourceCountNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.SourceCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSourceCountNull()
            Me(Me.tableSOVCommitmentLineMap.SourceCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentItemKeyNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.ParentItemKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentItemKeyNull()
            Me(Me.tableSOVCommitmentLineMap.ParentItemKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsscDocItemKeyNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.scDocItemKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetscDocItemKeyNull()
            Me(Me.tableSOVCommitmentLineMap.scDocItemKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScDocKeyNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.ScDocKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScDocKeyNull()
            Me(Me.tableSOVCommitmentLineMap.ScDocKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsciKeyNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.ciKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetciKeyNull()
            Me(Me.tableSOVCommitmentLineMap.ciKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscoDITKeyNull() As Boolean
            Return Me.IsNull(Me.tableSOVCommitmentLineMap.coDITKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcoDITKeyNull()
            Me(Me.tableSOVCommitmentLineMap.coDITKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SOVPeriodAmountRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOVPeriodAmount As SOVPeriodAmountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOVPeriodAmount = CType(Me.Table,SOVPeriodAmountDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOVLineNumber() As String
            Get
                Return CType(Me(Me.tableSOVPeriodAmount.SOVLineNumberColumn),String)
            End Get
            Set
                Me(Me.tableSOVPeriodAmount.SOVLineNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstSC() As String
            Get
                Return CType(Me(Me.tableSOVPeriodAmount.FirstSCColumn),String)
            End Get
            Set
                Me(Me.tableSOVPeriodAmount.FirstSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourceCount() As Integer
            Get
                Return CType(Me(Me.tableSOVPeriodAmount.SourceCountColumn),Integer)
            End Get
            Set
                Me(Me.tableSOVPeriodAmount.SourceCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseAmount() As Decimal
            Get
                Return CType(Me(Me.tableSOVPeriodAmount.ExpenseAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOVPeriodAmount.ExpenseAmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
