Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CurrentUserPermProjectListRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentUserRow() As CurrentUserRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CurrentUserProjectPermList")),CurrentUserRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CurrentUserProjectPermList"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserKeyNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermProjectList.UserKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserKeyNull()
            Me(Me.tableCurrentUserPermProjectList.UserKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocRouteStepRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocRouteStep As DocRouteStepDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocRouteStep = CType(Me.Table,DocRouteStepDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteStepKey() As Global.System.Guid
            Get
                Dim propertyValue As Object = Me(Me.tableDocRouteStep.RouteStepKeyColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocRouteStep.RouteStepKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Dim propertyValue As Object = Me(Me.tableDocRouteStep.DocMasterKeyColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableDocRouteStep.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stage() As Short
            Get
                Return CType(Me(Me.tableDocRouteStep.StageColumn),Short)
            End Get
            Set
                Me(Me.tableDocRouteStep.StageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sequence() As Short
            Get
                Return CType(Me(Me.tableDocRouteStep.SequenceColumn),Short)
            End Get
            Set
                Me(Me.tableDocRouteStep.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Created() As Date
            Get
                Return CType(Me(Me.tableDocRouteStep.CreatedColumn),Date)
            End Get
            Set
                Me(Me.tableDocRouteStep.CreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reached() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteStep.ReachedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reached' in table 'DocRouteStep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteStep.ReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContentSet() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteStep.ContentSetColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContentSet' in table 'DocRouteStep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteStep.ContentSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Resolved() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteStep.ResolvedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resolved' in table 'DocRouteStep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteStep.ResolvedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NextStepKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteStep.NextStepKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextStepKey' in table 'DocRouteStep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteStep.NextStepKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocRouteStep.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'DocRouteStep' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocRouteStep.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReachedNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteStep.ReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReachedNull()
            Me(Me.tableDocRouteStep.ReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContentSetNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteStep.ContentSetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContentSetNull()
            Me(Me.tableDocRouteStep.ContentSetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsResolvedNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteStep.ResolvedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetResolvedNull()
            Me(Me.tableDocRouteStep.ResolvedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNextStepKeyNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteStep.NextStepKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNextStepKeyNull()
            Me(Me.tableDocRouteStep.NextStepKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableDocRouteStep.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableDocRouteStep.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRoutedContentRows() As RoutedContentRow()
            If (Me.Table.ChildRelations("DocRouteStep_RoutedContent") Is Nothing) Then
                Return New RoutedContentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DocRouteStep_RoutedContent")),RoutedContentRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RoutedContentRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoutedContent As RoutedContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoutedContent = CType(Me.Table,RoutedContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteContentKey() As Global.System.Guid
            Get
                Dim propertyValue As Object = Me(Me.tableRoutedContent.RouteContentKeyColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableRoutedContent.RouteContentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteStepKey() As Global.System.Guid
            Get
                Dim propertyValue As Object = Me(Me.tableRoutedContent.RouteStepKeyColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableRoutedContent.RouteStepKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RouteID() As Global.System.Guid
            Get
                Dim propertyValue As Object = Me(Me.tableRoutedContent.RouteIDColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableRoutedContent.RouteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutputRefKey() As Global.System.Guid
            Get
                Dim propertyValue As Object = Me(Me.tableRoutedContent.OutputRefKeyColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableRoutedContent.OutputRefKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileVerKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRoutedContent.FileVerKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileVerKey' in table 'RoutedContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoutedContent.FileVerKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileBinKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRoutedContent.FileBinKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileBinKey' in table 'RoutedContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoutedContent.FileBinKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemRefKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRoutedContent.ItemRefKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRefKey' in table 'RoutedContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoutedContent.ItemRefKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromDocMasterKey() As Global.System.Guid
            Get
                Dim propertyValue As Object = Me(Me.tableRoutedContent.FromDocMasterKeyColumn)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableRoutedContent.FromDocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MergeWithSeq() As Integer
            Get
                Return CType(Me(Me.tableRoutedContent.MergeWithSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableRoutedContent.MergeWithSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContentSeq() As Integer
            Get
                Return CType(Me(Me.tableRoutedContent.ContentSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableRoutedContent.ContentSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NestedSeq() As Integer
            Get
                Return CType(Me(Me.tableRoutedContent.NestedSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableRoutedContent.NestedSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeFlag() As String
            Get
                Return CType(Me(Me.tableRoutedContent.IncludeFlagColumn),String)
            End Get
            Set
                Me(Me.tableRoutedContent.IncludeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRoutedContent.UpdateTSColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateTS' in table 'RoutedContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoutedContent.UpdateTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NativeType() As String
            Get
                Return CType(Me(Me.tableRoutedContent.NativeTypeColumn),String)
            End Get
            Set
                Me(Me.tableRoutedContent.NativeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Created() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRoutedContent.CreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created' in table 'RoutedContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRoutedContent.CreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsNativeStored() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsNativeStoredColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsNativeStoredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsPDFStored() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsPDFStoredColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsPDFStoredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRouteEML() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsRouteEMLColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsRouteEMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRouteTxl() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsRouteTxlColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsRouteTxlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRouteRpt() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsRouteRptColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsRouteRptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsItem() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsItemColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsAttachment() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsAttachmentColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsAttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsMergedWith() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsMergedWithColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsMergedWithColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsForMerge() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsForMergeColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsForMergeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsRemoved() As Boolean
            Get
                Return CType(Me(Me.tableRoutedContent.IsRemovedColumn),Boolean)
            End Get
            Set
                Me(Me.tableRoutedContent.IsRemovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocRouteStepRow() As DocRouteStepRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DocRouteStep_RoutedContent")),DocRouteStepRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DocRouteStep_RoutedContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFileVerKeyNull() As Boolean
            Return Me.IsNull(Me.tableRoutedContent.FileVerKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFileVerKeyNull()
            Me(Me.tableRoutedContent.FileVerKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFileBinKeyNull() As Boolean
            Return Me.IsNull(Me.tableRoutedContent.FileBinKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFileBinKeyNull()
            Me(Me.tableRoutedContent.FileBinKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsItemRefKeyNull() As Boolean
            Return Me.IsNull(Me.tableRoutedContent.ItemRefKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetItemRefKeyNull()
            Me(Me.tableRoutedContent.ItemRefKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            Return Me.IsNull(Me.tableRoutedContent.UpdateTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            Me(Me.tableRoutedContent.UpdateTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedNull() As Boolean
            Return Me.IsNull(Me.tableRoutedContent.CreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedNull()
            Me(Me.tableRoutedContent.CreatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjectProgramRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectProgram As ProjectProgramDataTable
        
    End Class
    
End Class
