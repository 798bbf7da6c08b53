Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocMasterDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocMasterDetail As DocMasterDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumToForward() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.NumToForwardColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumToForward' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.NumToForwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Probability() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.ProbabilityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Probability' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.ProbabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoTitled() As Boolean
            Get
                Return CType(Me(Me.tableDocMasterDetail.AutoTitledColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMasterDetail.AutoTitledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Confidential() As Boolean
            Get
                Return CType(Me(Me.tableDocMasterDetail.ConfidentialColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMasterDetail.ConfidentialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocEdit() As Boolean
            Get
                Return CType(Me(Me.tableDocMasterDetail.DocEditColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMasterDetail.DocEditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Final() As Boolean
            Get
                Return CType(Me(Me.tableDocMasterDetail.FinalColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMasterDetail.FinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocFlag() As Boolean
            Get
                Return CType(Me(Me.tableDocMasterDetail.DocFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocMasterDetail.DocFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Due() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.DueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Due' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.DueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Closed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.ClosedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Closed' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.ClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Signoff() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SignoffColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signoff' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SignoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SourceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceDate' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SourceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinkedDocKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.LinkedDocKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkedDocKey' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.LinkedDocKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UniReferenceKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.UniReferenceKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniReferenceKey' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.UniReferenceKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResponsibleParty() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.ResponsiblePartyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResponsibleParty' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.ResponsiblePartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourceContact() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SourceContactColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceContact' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SourceContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OwnerApprover() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.OwnerApproverColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerApprover' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.OwnerApproverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastStatusBy() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.LastStatusByColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastStatusBy' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.LastStatusByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastRouteKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.LastRouteKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastRouteKey' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.LastRouteKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableDocMasterDetail.StatusColumn),String)
            End Get
            Set
                Me(Me.tableDocMasterDetail.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SubtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subtype' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SubtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContractType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.ContractTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractType' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.ContractTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Area() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.AreaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duration() As Integer
            Get
                Return CType(Me(Me.tableDocMasterDetail.DurationColumn),Integer)
            End Get
            Set
                Me(Me.tableDocMasterDetail.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateMask() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.UpdateMaskColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateMask' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.UpdateMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteFlags() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.RouteFlagsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RouteFlags' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.RouteFlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Location() As String
            Get
                Return CType(Me(Me.tableDocMasterDetail.LocationColumn),String)
            End Get
            Set
                Me(Me.tableDocMasterDetail.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayItemNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.PayItemNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayItemNumber' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.PayItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DivisionID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.DivisionIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionID' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.DivisionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Project() As String
            Get
                Return CType(Me(Me.tableDocMasterDetail.ProjectColumn),String)
            End Get
            Set
                Me(Me.tableDocMasterDetail.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjEntity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.ProjEntityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjEntity' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.ProjEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Specification() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SpecificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specification' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SpecificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BudgetRevFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.BudgetRevFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BudgetRevFlag' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.BudgetRevFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOVItemNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SOVItemNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOVItemNumber' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SOVItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Section() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Section' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubContract() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.SubContractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubContract' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.SubContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.PayControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayControl' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.PayControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromUser() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.FromUserColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromUser' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.FromUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxStage() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDocMasterDetail.MaxStageColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxStage' in table 'DocMasterDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocMasterDetail.MaxStageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
