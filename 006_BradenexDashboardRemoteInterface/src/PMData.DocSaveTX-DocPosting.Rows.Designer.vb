Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocSingleUserRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expires() As Date
            Get
                Return CType(Me(Me.tableDocSingleUser.ExpiresColumn),Date)
            End Get
            Set
                Me(Me.tableDocSingleUser.ExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocSingleUser.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'DocSingleUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocSingleUser.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsExclusiveNowTo() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocSingleUser.IsExclusiveNowToColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExclusiveNowTo' in table 'DocSingleUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocSingleUser.IsExclusiveNowToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsExclusiveHere() As Boolean
            Get
                Return CType(Me(Me.tableDocSingleUser.IsExclusiveHereColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocSingleUser.IsExclusiveHereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterDetailRow() As DocMasterDetailRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocMasterDetail_DocSingleUser")),DocMasterDetailRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocMasterDetail_DocSingleUser"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserSessionKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocSingleUser.UserSessionKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserSessionKeyNull()
            Me(Me.tableDocSingleUser.UserSessionKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocSessionKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocSingleUser.DocSessionKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocSessionKeyNull()
            Me(Me.tableDocSingleUser.DocSessionKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocSingleUser.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocSingleUser.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsExclusiveNowToNull() As Boolean
            Return Me.IsNull(Me.tableDocSingleUser.IsExclusiveNowToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsExclusiveNowToNull()
            Me(Me.tableDocSingleUser.IsExclusiveNowToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocSaveTXRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocSaveTX As DocSaveTXDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocSaveTX = CType(Me.Table,DocSaveTXDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocWriteKey() As String
            Get
                Return CType(Me(Me.tableDocSaveTX.DocWriteKeyColumn),String)
            End Get
            Set
                Me(Me.tableDocSaveTX.DocWriteKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSessionKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocSaveTX.DocSessionKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocSaveTX.DocSessionKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocSaveTX.DocMasterKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocSaveTX.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReviewedDepth() As Integer
            Get
                Return CType(Me(Me.tableDocSaveTX.ReviewedDepthColumn),Integer)
            End Get
            Set
                Me(Me.tableDocSaveTX.ReviewedDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWhen() As Date
            Get
                Return CType(Me(Me.tableDocSaveTX.ChangeWhenColumn),Date)
            End Get
            Set
                Me(Me.tableDocSaveTX.ChangeWhenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDocSaveTXFactRows() As DocSaveTXFactRow()
            If (Me.Table.ChildRelations("DocSaveTX_Facts") Is Nothing) Then
                Return New DocSaveTXFactRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocSaveTX_Facts")),DocSaveTXFactRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocSaveTXFactRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocSaveTXFact As DocSaveTXFactDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocSaveTXFact = CType(Me.Table,DocSaveTXFactDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocWriteKey() As String
            Get
                Return CType(Me(Me.tableDocSaveTXFact.DocWriteKeyColumn),String)
            End Get
            Set
                Me(Me.tableDocSaveTXFact.DocWriteKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sequence() As Short
            Get
                Return CType(Me(Me.tableDocSaveTXFact.SequenceColumn),Short)
            End Get
            Set
                Me(Me.tableDocSaveTXFact.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SummarizeByKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocSaveTXFact.SummarizeByKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocSaveTXFact.SummarizeByKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SummarizeByNum() As String
            Get
                Return CType(Me(Me.tableDocSaveTXFact.SummarizeByNumColumn),String)
            End Get
            Set
                Me(Me.tableDocSaveTXFact.SummarizeByNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocSaveTXFact.DocMasterKeyColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocMasterKey' in table 'DocSaveTXFact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocSaveTXFact.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocTypeKey() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocSaveTXFact.DocTypeKeyColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocTypeKey' in table 'DocSaveTXFact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocSaveTXFact.DocTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableDocSaveTXFact.UserKeyColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserKey' in table 'DocSaveTXFact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocSaveTXFact.UserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Depth() As Short
            Get
                Return CType(Me(Me.tableDocSaveTXFact.DepthColumn),Short)
            End Get
            Set
                Me(Me.tableDocSaveTXFact.DepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactFlags() As Short
            Get
                Return CType(Me(Me.tableDocSaveTXFact.FactFlagsColumn),Short)
            End Get
            Set
                Me(Me.tableDocSaveTXFact.FactFlagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactInfo() As String
            Get
                Return CType(Me(Me.tableDocSaveTXFact.FactInfoColumn),String)
            End Get
            Set
                Me(Me.tableDocSaveTXFact.FactInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FactAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocSaveTXFact.FactAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FactAmount' in table 'DocSaveTXFact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocSaveTXFact.FactAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChangeWhen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocSaveTXFact.ChangeWhenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeWhen' in table 'DocSaveTXFact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocSaveTXFact.ChangeWhenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSaveTXRow() As DocSaveTXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocSaveTX_Facts")),DocSaveTXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocSaveTX_Facts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocMasterKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocSaveTXFact.DocMasterKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocMasterKeyNull()
            Me(Me.tableDocSaveTXFact.DocMasterKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocTypeKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocSaveTXFact.DocTypeKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocTypeKeyNull()
            Me(Me.tableDocSaveTXFact.DocTypeKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocSaveTXFact.UserKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserKeyNull()
            Me(Me.tableDocSaveTXFact.UserKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFactAmountNull() As Boolean
            Return Me.IsNull(Me.tableDocSaveTXFact.FactAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFactAmountNull()
            Me(Me.tableDocSaveTXFact.FactAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChangeWhenNull() As Boolean
            Return Me.IsNull(Me.tableDocSaveTXFact.ChangeWhenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChangeWhenNull()
            Me(Me.tableDocSaveTXFact.ChangeWhenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DocPostingRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocPosting As DocPostingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocPosting = CType(Me.Table,DocPostingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocPostingKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocPosting.DocPostingKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocPosting.DocPostingKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocPosting.DocMasterKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocPosting.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostingType() As String
            Get
                Return CType(Me(Me.tableDocPosting.PostingTypeColumn),String)
            End Get
            Set
                Me(Me.tableDocPosting.PostingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableDocPosting.UserKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocPosting.UserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Posted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocPosting.PostedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posted' in table 'DocPosting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocPosting.PostedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocPosting.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'DocPosting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocPosting.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterDetailRow() As DocMasterDetailRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocMasterDetailPostings")),DocMasterDetailRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocMasterDetailPostings"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostedNull() As Boolean
            Return Me.IsNull(Me.tableDocPosting.PostedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostedNull()
            Me(Me.tableDocPosting.PostedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocPosting.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocPosting.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CurrentUserPermProjectListRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurrentUserPermProjectList As CurrentUserPermProjectListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCurrentUserPermProjectList = CType(Me.Table,CurrentUserPermProjectListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableCurrentUserPermProjectList.UserKeyColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserKey' in table 'CurrentUserPermProjectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUserPermProjectList.UserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Project() As String
            Get
                Return CType(Me(Me.tableCurrentUserPermProjectList.ProjectColumn),String)
            End Get
            Set
                Me(Me.tableCurrentUserPermProjectList.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PermitsLoaded() As Boolean
            Get
                Return CType(Me(Me.tableCurrentUserPermProjectList.PermitsLoadedColumn),Boolean)
            End Get
            Set
                Me(Me.tableCurrentUserPermProjectList.PermitsLoadedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
