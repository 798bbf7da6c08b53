Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubcontractDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSubcontractDetails As SubcontractDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractDetails.ApprovedRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedRetention' in table 'SubcontractDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractDetails.ApprovedRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractDetails.ApprovedAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedAmount' in table 'SubcontractDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractDetails.ApprovedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubcontractAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractDetails.SubcontractAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubcontractAmount' in table 'SubcontractDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractDetails.SubcontractAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubcontractDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractDetails.SubcontractDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubcontractDate' in table 'SubcontractDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractDetails.SubcontractDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorTIN() As String
            Get
                Return CType(Me(Me.tableSubcontractDetails.VendorTINColumn),String)
            End Get
            Set
                Me(Me.tableSubcontractDetails.VendorTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Is1099() As Boolean
            Get
                Return CType(Me(Me.tableSubcontractDetails.Is1099Column),Boolean)
            End Get
            Set
                Me(Me.tableSubcontractDetails.Is1099Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorLicenses() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractDetails.VendorLicensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorLicenses' in table 'SubcontractDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractDetails.VendorLicensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorUserKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSubcontractDetails.VendorUserKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorUserKey' in table 'SubcontractDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubcontractDetails.VendorUserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubcontractDocKey() As System.Guid
            Get
                Return CType(Me(Me.tableSubcontractDetails.SubcontractDocKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSubcontractDetails.SubcontractDocKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubcontractorNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.SubcontractorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubcontractorNull()
            Me(Me.tableSubcontractDetails.SubcontractorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubcontractPayStatusNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.SubcontractPayStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubcontractPayStatusNull()
            Me(Me.tableSubcontractDetails.SubcontractPayStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubcontractTermsNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.SubcontractTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubcontractTermsNull()
            Me(Me.tableSubcontractDetails.SubcontractTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedRetentionNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.ApprovedRetentionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedRetentionNull()
            Me(Me.tableSubcontractDetails.ApprovedRetentionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApprovedAmountNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.ApprovedAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApprovedAmountNull()
            Me(Me.tableSubcontractDetails.ApprovedAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubcontractAmountNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.SubcontractAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubcontractAmountNull()
            Me(Me.tableSubcontractDetails.SubcontractAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubcontractDateNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.SubcontractDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubcontractDateNull()
            Me(Me.tableSubcontractDetails.SubcontractDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVendorLicensesNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.VendorLicensesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVendorLicensesNull()
            Me(Me.tableSubcontractDetails.VendorLicensesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVendorUserKeyNull() As Boolean
            Return Me.IsNull(Me.tableSubcontractDetails.VendorUserKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVendorUserKeyNull()
            Me(Me.tableSubcontractDetails.VendorUserKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SPRLineDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPRLineDetails As SPRLineDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPRLineDetails = CType(Me.Table,SPRLineDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Project() As String
            Get
                Return CType(Me(Me.tableSPRLineDetails.ProjectColumn),String)
            End Get
            Set
                Me(Me.tableSPRLineDetails.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subcontract() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.SubcontractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subcontract' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.SubcontractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemNumber() As String
            Get
                Return CType(Me(Me.tableSPRLineDetails.ItemNumberColumn),String)
            End Get
            Set
                Me(Me.tableSPRLineDetails.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCDocItemKey() As System.Guid
            Get
                Return CType(Me(Me.tableSPRLineDetails.SCDocItemKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSPRLineDetails.SCDocItemKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.ApprovedQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedQuantity' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.ApprovedQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.ApprovedRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedRetention' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.ApprovedRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.ApprovedAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedAmount' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.ApprovedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedExpense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.ApprovedExpenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedExpense' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.ApprovedExpenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.PendingChangeUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeUnits' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.PendingChangeUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.PendingChangeRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeRetention' in table 'SPRLineDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.PendingChangeRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.PendingChangeAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeAmount' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.PendingChangeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingChangeExpense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.PendingChangeExpenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PendingChangeExpense' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.PendingChangeExpenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.VoucheredUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredUnits' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.VoucheredUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.VoucheredAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredAmount' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.VoucheredAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredSMAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.VoucheredSMAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredSMAmount' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.VoucheredSMAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.VoucheredRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredRetention' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.VoucheredRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoucheredSMRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.VoucheredSMRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucheredSMRetention' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.VoucheredSMRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRInProgressQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.PRInProgressQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRInProgressQuantity' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.PRInProgressQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRInProgressRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.PRInProgressRetentionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRInProgressRetention' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.PRInProgressRetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRInProgressAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.PRInProgressAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRInProgressAmount' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.PRInProgressAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReceivedUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPRLineDetails.ReceivedUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivedUnits' in table 'SPRLineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRLineDetails.ReceivedUnitsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
