Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectFBDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrackingNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.TrackingNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrackingNotes' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.TrackingNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property czUDSAmt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.czUDSAmt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'czUDSAmt1' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.czUDSAmt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property czUDSAmt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.czUDSAmt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'czUDSAmt2' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.czUDSAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property czUDSAmt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.czUDSAmt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'czUDSAmt3' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.czUDSAmt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property czUDSText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.czUDSText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'czUDSText1' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.czUDSText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property czUDSText2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.czUDSText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'czUDSText2' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.czUDSText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclaredUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.DeclaredUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclaredUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.DeclaredUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeclaredPercentComplete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.DeclaredPercentCompleteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclaredPercentComplete' in table 'ProjectFBDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.DeclaredPercentCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeFACorFTC() As Short
            Get
                Return CType(Me(Me.tableProjectFBDetail.ChangeFACorFTCColumn),Short)
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeFACorFTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangePercentComplete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangePercentCompleteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangePercentComplete' in table 'ProjectFBDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangePercentCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeTaskProductionUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeTaskProductionUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeTaskProductionUnits' in table 'ProjectFBDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeTaskProductionUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeAmount' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeProductionRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeProductionRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeProductionRate' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeProductionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeAccountProductionUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeAccountProductionUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeAccountProductionUnits' in table 'ProjectFBDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeAccountProductionUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeDollarsPerUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeDollarsPerUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeDollarsPerUnit' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeDollarsPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeHrsPerUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeHrsPerUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeHrsPerUnit' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeHrsPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeUnitsPerHr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeUnitsPerHrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeUnitsPerHr' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeUnitsPerHrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeProductivityFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeProductivityFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeProductivityFactor' in table 'ProjectFBDetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeProductivityFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWorkingFAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeWorkingFACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeWorkingFAC' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeWorkingFACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWorkingFACUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeWorkingFACUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeWorkingFACUnits' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeWorkingFACUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWorkingPercentComplete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeWorkingPercentCompleteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeWorkingPercentComplete' in table 'ProjectFBDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeWorkingPercentCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWorkingAmountGL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeWorkingAmountGLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeWorkingAmountGL' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeWorkingAmountGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWorkingProdUnitGL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeWorkingProdUnitGLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeWorkingProdUnitGL' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeWorkingProdUnitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWorkingUnitGL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeWorkingUnitGLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeWorkingUnitGL' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeWorkingUnitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeBudgetType() As Short
            Get
                Return CType(Me(Me.tableProjectFBDetail.ChangeBudgetTypeColumn),Short)
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeBudgetTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeBudgetAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeBudgetAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeBudgetAmount' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeBudgetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeBudgetUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeBudgetUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeBudgetUnit' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeBudgetUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeByUserKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.ChangeByUserKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeByUserKey' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.ChangeByUserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorChangeKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PriorChangeKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorChangeKey' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PriorChangeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriorBudgetChangeKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.PriorBudgetChangeKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorBudgetChangeKey' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.PriorBudgetChangeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProjectFBDetail.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'ProjectFBDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectFBDetail.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocRevKeyNull() As Boolean
            Return Me.IsNull(Me.tableProjectFBDetail.DocRevKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocRevKeyNull()
            Me(Me.tableProjectFBDetail.DocRevKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowTypeNull() As Boolean
            Return Me.IsNull(Me.tableProjectFBDetail.RowTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowTypeNull()
            Me(Me.tableProjectFBDetail.RowTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjEntityNull() As Boolean
            Return Me.IsNull(Me.tableProjectFBDetail.ProjEntityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjEntityNull()
            Me(Me.tableProjectFBDetail.ProjEntityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountCategoryNull() As Boolean
            Return Me.IsNull(Me.tableProjectFBDetail.AccountCategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountCategoryNull()
            Me(Me.tableProjectFBDetail.AccountCategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcct_ClassNull() As Boolean
            Return Me.IsNull(Me.tableProjectFBDetail.Acct_ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcct_ClassNull()
            Me(Me.tableProjectFBDetail.Acct_ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcct_TypeNull() As Boolean
            Return Me.IsNull(Me.tableProjectFBDetail.Acct_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcct_TypeNull()
            Me(Me.tableProjectFBDetail.Acct_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
