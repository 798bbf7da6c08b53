Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RuleItemValidationIssueRow
        Inherits Global.System.Data.DataRow
        
        Private tableRuleItemValidationIssue As RuleItemValidationIssueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RuleItemValidationKey() As Global.System.Guid
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidationIssue.RuleItemValidationKeyColumn),Global.System.Guid)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RuleItemValidationKey' in table 'RuleItemValidationIssue' "& _ 
                                "is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidationIssue.RuleItemValidationKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RuleItemsRow() As RuleItemsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RuleItemValidationIssues")),RuleItemsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RuleItemValidationIssues"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuleItemValidationKeyNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidationIssue.RuleItemValidationKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuleItemValidationKeyNull()
            Me(Me.tableRuleItemValidationIssue.RuleItemValidationKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ComplianceTypeMapRow
        Inherits Global.System.Data.DataRow
        
        Private tableComplianceTypeMap As ComplianceTypeMapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComplianceTypeMap = CType(Me.Table,ComplianceTypeMapDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComplTypeMapKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableComplianceTypeMap.ComplTypeMapKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableComplianceTypeMap.ComplTypeMapKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComplianceTypeKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableComplianceTypeMap.ComplianceTypeKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableComplianceTypeMap.ComplianceTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocTypeKey() As Global.System.Guid
            Get
                    Try 
                        Return CType(Me(Me.tableComplianceTypeMap.DocTypeKeyColumn),Global.System.Guid)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DocTypeKey' in table 'ComplianceTypeMap' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableComplianceTypeMap.DocTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ForSubtype() As String
            Get
                    Try 
                        Return CType(Me(Me.tableComplianceTypeMap.ForSubtypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ForSubtype' in table 'ComplianceTypeMap' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableComplianceTypeMap.ForSubtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRequired() As Boolean
            Get
                Return CType(Me(Me.tableComplianceTypeMap.IsRequiredColumn),Boolean)
            End Get
            Set
                Me(Me.tableComplianceTypeMap.IsRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableComplianceTypeMap.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableComplianceTypeMap.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                    Try 
                        Return CType(Me(Me.tableComplianceTypeMap.UpdateTSColumn),Byte())
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'ComplianceTypeMap' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableComplianceTypeMap.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComplianceName() As String
            Get
                Return CType(Me(Me.tableComplianceTypeMap.ComplianceNameColumn),String)
            End Get
            Set
                Me(Me.tableComplianceTypeMap.ComplianceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowMultiple() As Boolean
            Get
                Return CType(Me(Me.tableComplianceTypeMap.AllowMultipleColumn),Boolean)
            End Get
            Set
                Me(Me.tableComplianceTypeMap.AllowMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComplianceTypeListRow() As ComplianceTypeListRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ComplianceTypeList_ComplianceTypeMap")),ComplianceTypeListRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ComplianceTypeList_ComplianceTypeMap"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocTypeKeyNull() As Boolean
            Return Me.IsNull(Me.tableComplianceTypeMap.DocTypeKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocTypeKeyNull()
            Me(Me.tableComplianceTypeMap.DocTypeKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForSubtypeNull() As Boolean
            Return Me.IsNull(Me.tableComplianceTypeMap.ForSubtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForSubtypeNull()
            Me(Me.tableComplianceTypeMap.ForSubtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableComplianceTypeMap.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableComplianceTypeMap.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RuleItemValidationRow
        Inherits Global.System.Data.DataRow
        
        Private tableRuleItemValidation As RuleItemValidationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRuleItemValidation = CType(Me.Table,RuleItemValidationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RuleItemValidationKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableRuleItemValidation.RuleItemValidationKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRuleItemValidation.RuleItemValidationKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RuleKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableRuleItemValidation.RuleKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRuleItemValidation.RuleKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestValueLike() As String
            Get
                Return CType(Me(Me.tableRuleItemValidation.TestValueLikeColumn),String)
            End Get
            Set
                Me(Me.tableRuleItemValidation.TestValueLikeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SuffixSeparator() As String
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidation.SuffixSeparatorColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SuffixSeparator' in table 'RuleItemValidation' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidation.SuffixSeparatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SuffixSetName() As String
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidation.SuffixSetNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SuffixSetName' in table 'RuleItemValidation' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidation.SuffixSetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FilterType() As String
            Get
                Return CType(Me(Me.tableRuleItemValidation.FilterTypeColumn),String)
            End Get
            Set
                Me(Me.tableRuleItemValidation.FilterTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FilterSetName() As String
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidation.FilterSetNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FilterSetName' in table 'RuleItemValidation' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidation.FilterSetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultType() As String
            Get
                Return CType(Me(Me.tableRuleItemValidation.ResultTypeColumn),String)
            End Get
            Set
                Me(Me.tableRuleItemValidation.ResultTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultSetName() As String
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidation.ResultSetNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ResultSetName' in table 'RuleItemValidation' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidation.ResultSetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValidationSequence() As Short
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidation.ValidationSequenceColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValidationSequence' in table 'RuleItemValidation' is DBNul"& _ 
                                "l.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidation.ValidationSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValidationLayer() As Short
            Get
                Return CType(Me(Me.tableRuleItemValidation.ValidationLayerColumn),Short)
            End Get
            Set
                Me(Me.tableRuleItemValidation.ValidationLayerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValidationType() As String
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidation.ValidationTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValidationType' in table 'RuleItemValidation' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidation.ValidationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsFinal() As Boolean
            Get
                Return CType(Me(Me.tableRuleItemValidation.IsFinalColumn),Boolean)
            End Get
            Set
                Me(Me.tableRuleItemValidation.IsFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableRuleItemValidation.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableRuleItemValidation.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                    Try 
                        Return CType(Me(Me.tableRuleItemValidation.UpdateTSColumn),Byte())
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'RuleItemValidation' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableRuleItemValidation.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RuleListRow() As RuleListRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RuleList_RuleItemValidation")),RuleListRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RuleList_RuleItemValidation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuffixSeparatorNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidation.SuffixSeparatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuffixSeparatorNull()
            Me(Me.tableRuleItemValidation.SuffixSeparatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuffixSetNameNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidation.SuffixSetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuffixSetNameNull()
            Me(Me.tableRuleItemValidation.SuffixSetNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFilterSetNameNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidation.FilterSetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFilterSetNameNull()
            Me(Me.tableRuleItemValidation.FilterSetNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsResultSetNameNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidation.ResultSetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetResultSetNameNull()
            Me(Me.tableRuleItemValidation.ResultSetNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValidationSequenceNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidation.ValidationSequenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValidationSequenceNull()
            Me(Me.tableRuleItemValidation.ValidationSequenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValidationTypeNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidation.ValidationTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValidationTypeNull()
            Me(Me.tableRuleItemValidation.ValidationTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableRuleItemValidation.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableRuleItemValidation.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SQLCustomizedProcsRow
        Inherits Global.System.Data.DataRow

        Private tableSQLCustomizedProcs As SQLCustomizedProcsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSQLCustomizedProcs = CType(Me.Table,SQLCustomizedProcsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableSQLCustomizedProcs.NameColumn),String)
            End Get
            Set
                Me(Me.tableSQLCustomizedProcs.NameColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UIPartItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableUIPartItem As UIPartItemDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUIPartItem = CType(Me.Table,UIPartItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartItemKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableUIPartItem.PartItemKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableUIPartItem.PartItemKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartName() As String
            Get
                Return CType(Me(Me.tableUIPartItem.PartNameColumn),String)
            End Get
            Set
                Me(Me.tableUIPartItem.PartNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemName() As String
            Get
                Return CType(Me(Me.tableUIPartItem.ItemNameColumn),String)
            End Get
            Set
                Me(Me.tableUIPartItem.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType() As String
            Get
                    Try 
                        Return CType(Me(Me.tableUIPartItem.ItemTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'UIPartItem' is DBNull.", e)
                    End Try
            End Get
            Set
                Me(Me.tableUIPartItem.ItemTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
