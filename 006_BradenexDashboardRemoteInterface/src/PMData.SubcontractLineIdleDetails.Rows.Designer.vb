Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubcontractLineIdleDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSubcontractLineIdleDetails As SubcontractLineIdleDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedExpense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.ApprovedExpenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedExpense' in table 'SubcontractLineIdleDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.ApprovedExpenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.PendingChangeUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeUnits' in table 'SubcontractLineIdleDetails' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.PendingChangeUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.PendingChangeRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeRetention' in table 'SubcontractLineIdleDetails'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.PendingChangeRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.PendingChangeAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeAmount' in table 'SubcontractLineIdleDetails' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.PendingChangeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeExpense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.PendingChangeExpenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeExpense' in table 'SubcontractLineIdleDetails' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.PendingChangeExpenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.VoucheredUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredUnits' in table 'SubcontractLineIdleDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.VoucheredUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.VoucheredAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredAmount' in table 'SubcontractLineIdleDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.VoucheredAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredSMAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.VoucheredSMAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredSMAmount' in table 'SubcontractLineIdleDetails' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.VoucheredSMAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.VoucheredRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredRetention' in table 'SubcontractLineIdleDetails' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.VoucheredRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredSMRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.VoucheredSMRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredSMRetention' in table 'SubcontractLineIdleDetails' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.VoucheredSMRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRInProgressQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.PRInProgressQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRInProgressQuantity' in table 'SubcontractLineIdleDetails' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.PRInProgressQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRInProgressRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.PRInProgressRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRInProgressRetention' in table 'SubcontractLineIdleDetails' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.PRInProgressRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRInProgressAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.PRInProgressAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRInProgressAmount' in table 'SubcontractLineIdleDetails' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.PRInProgressAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReceivedUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.ReceivedUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivedUnits' in table 'SubcontractLineIdleDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.ReceivedUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReceiptInProgressUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.ReceiptInProgressUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiptInProgressUnits' in table 'SubcontractLineIdleDetails' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.ReceiptInProgressUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContractAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.ContractAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractAmount' in table 'SubcontractLineIdleDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.ContractAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContractUnits() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.ContractUnitsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractUnits' in table 'SubcontractLineIdleDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.ContractUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalPercentRequest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.TotalPercentRequestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPercentRequest' in table 'SubcontractLineIdleDetails' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.TotalPercentRequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalUnitsCompleted() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.TotalUnitsCompletedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnitsCompleted' in table 'SubcontractLineIdleDetails' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.TotalUnitsCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalAmountCompleted() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.TotalAmountCompletedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmountCompleted' in table 'SubcontractLineIdleDetails' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.TotalAmountCompletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalPriorAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.TotalPriorAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPriorAmount' in table 'SubcontractLineIdleDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.TotalPriorAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjEntity() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.ProjEntityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjEntity' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.ProjEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.GLAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLAcct' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.GLAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLSub() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.GLSubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLSub' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.GLSubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LaborClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.LaborClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborClass' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.LaborClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.AccountCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountCategory' in table 'SubcontractLineIdleDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.AccountCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetentionMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.RetentionMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetentionMethod' in table 'SubcontractLineIdleDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.RetentionMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemPercent() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.ItemPercentColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemPercent' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.ItemPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.LineDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineDesc' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.LineDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cap() As Boolean
            Get
                Return CType(Me(Me.tableSubcontractLineIdleDetails.CapColumn),Boolean)
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.CapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractLineIdleDetails.UOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM' in table 'SubcontractLineIdleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractLineIdleDetails.UOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubcontractNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractLineIdleDetails.SubcontractColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubcontractNull()
            Me(Me.tableSubcontractLineIdleDetails.SubcontractColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedQuantityNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractLineIdleDetails.ApprovedQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedQuantityNull()
            Me(Me.tableSubcontractLineIdleDetails.ApprovedQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedRetentionNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractLineIdleDetails.ApprovedRetentionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedRetentionNull()
            Me(Me.tableSubcontractLineIdleDetails.ApprovedRetentionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedAmountNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractLineIdleDetails.ApprovedAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedAmountNull()
            Me(Me.tableSubcontractLineIdleDetails.ApprovedAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
