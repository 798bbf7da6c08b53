Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlertTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlertType As AlertTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkflowScript() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlertType.WorkflowScriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkflowScript' in table 'AlertType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlertType.WorkflowScriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EditName() As Boolean
            Get
                Return CType(Me(Me.tableAlertType.EditNameColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlertType.EditNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowDate() As Boolean
            Get
                Return CType(Me(Me.tableAlertType.ShowDateColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlertType.ShowDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowsRecur() As Boolean
            Get
                Return CType(Me(Me.tableAlertType.AllowsRecurColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlertType.AllowsRecurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowsLeadTime() As Boolean
            Get
                Return CType(Me(Me.tableAlertType.AllowsLeadTimeColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlertType.AllowsLeadTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableAlertType.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlertType.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuiltIn() As Boolean
            Get
                Return CType(Me(Me.tableAlertType.BuiltInColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlertType.BuiltInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAlertType.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'AlertType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlertType.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWorkflowScriptNull() As Boolean
            Return Me.IsNull(Me.tableAlertType.WorkflowScriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkflowScriptNull()
            Me(Me.tableAlertType.WorkflowScriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableAlertType.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableAlertType.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CompanyDivisionListRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompanyDivisionList As CompanyDivisionListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompanyDivisionList = CType(Me.Table,CompanyDivisionListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DivisionKey() As System.Guid
            Get
                Dim value As Object = Me(Me.tableCompanyDivisionList.DivisionKeyColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCompanyDivisionList.DivisionKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DivisionID() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.DivisionIDColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.DivisionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DivisionName() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.DivisionNameColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.DivisionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Addr1() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.Addr1Column),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.Addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Addr2() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.Addr2Column),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.Addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.CityColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.StateColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zip() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.ZipColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.CountryColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.PhoneColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableCompanyDivisionList.FaxColumn),String)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.EMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.EMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Logo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Header() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.HeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Header' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.HeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Footer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.FooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Footer' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.FooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csAmount' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csValue' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csQty' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNumber' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCheck() As Boolean
            Get
                Return CType(Me(Me.tableCompanyDivisionList.csCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csFlag() As Boolean
            Get
                Return CType(Me(Me.tableCompanyDivisionList.csFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csNote' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csCode' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString016() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString016' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString030() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString030Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString030' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString040() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString040Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString040' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString040Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString050() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString050Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString050' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString050Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString060() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString060Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString060' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString060Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString080() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString080Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString080' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString080Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString100() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString100' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString120() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString120Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString120' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString240() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csString240Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csString240' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csString240Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csContactKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csContactKeyColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csContactKey' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csContactKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csKeyColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csKey' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCompanyDivisionList.csDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csDate' in table 'CompanyDivisionList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompanyDivisionList.csDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
