Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectCommitDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectCommitDetail As ProjectCommitDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCommitDetail.Acct_ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Class' in table 'ProjectCommitDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCommitDetail.Acct_ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IststampNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.tstampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettstampNull()
            Me(Me.tableProjectCommitDetail.tstampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isemp_nameNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.emp_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setemp_nameNull()
            Me(Me.tableProjectCommitDetail.emp_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnameNull()
            Me(Me.tableProjectCommitDetail.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescrNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.descrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescrNull()
            Me(Me.tableProjectCommitDetail.descrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocMasterKeyNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.DocMasterKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocMasterKeyNull()
            Me(Me.tableProjectCommitDetail.DocMasterKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocTitleNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.DocTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocTitleNull()
            Me(Me.tableProjectCommitDetail.DocTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcct_TypeNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.Acct_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcct_TypeNull()
            Me(Me.tableProjectCommitDetail.Acct_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcct_TranClassNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.Acct_TranClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcct_TranClassNull()
            Me(Me.tableProjectCommitDetail.Acct_TranClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcct_ClassNull() As Boolean
            Return Me.IsNull(Me.tableProjectCommitDetail.Acct_ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcct_ClassNull()
            Me(Me.tableProjectCommitDetail.Acct_ClassColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjectFBDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectFBDetail As ProjectFBDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectFBDetail = CType(Me.Table,ProjectFBDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ForecastRowKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectFBDetail.ForecastRowKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectFBDetail.ForecastRowKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskRowKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectFBDetail.TaskRowKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectFBDetail.TaskRowKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocRevKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.DocRevKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocRevKey' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.DocRevKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowType() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.RowTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowType' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.RowTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjEntity() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ProjEntityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjEntity' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ProjEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.AccountCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCategory' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.AccountCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.Acct_ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Class' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.Acct_ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.Acct_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Type' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.Acct_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_Sort() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.Acct_SortColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Sort' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.Acct_SortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.BillingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingCode' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.BillingCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.CostingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostingMethod' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.CostingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Projected() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ProjectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Projected' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ProjectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Threshold() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ThresholdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Threshold' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BudgetedRevenue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.BudgetedRevenueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetedRevenue' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.BudgetedRevenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalRevenue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.OriginalRevenueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalRevenue' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.OriginalRevenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentBudget() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.CurrentBudgetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentBudget' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.CurrentBudgetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalBudget() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.OriginalBudgetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalBudget' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.OriginalBudgetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BudgetRevision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.BudgetRevisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetRevision' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.BudgetRevisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ApprovedCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedCO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ApprovedCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VerbalCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.VerbalCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VerbalCO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.VerbalCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingCO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PendingCOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingCO' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PendingCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedCORevenue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ApprovedCORevenueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedCORevenue' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ApprovedCORevenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingCORevenue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PendingCORevenueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingCORevenue' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PendingCORevenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingBudgetRevision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PendingBudgetRevisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingBudgetRevision' in table 'ProjectFBDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PendingBudgetRevisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingBudgetUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PendingBudgetUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingBudgetUnits' in table 'ProjectFBDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PendingBudgetUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorFACRevenue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PriorFACRevenueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorFACRevenue' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PriorFACRevenueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
