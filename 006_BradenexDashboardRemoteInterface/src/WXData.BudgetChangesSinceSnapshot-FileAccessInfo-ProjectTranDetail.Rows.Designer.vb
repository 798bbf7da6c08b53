Option Strict Off
Option Explicit On

Imports System

Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BudgetChangesSinceSnapshotRow
        Inherits Global.System.Data.DataRow
        
        Private tableBudgetChangesSinceSnapshot As BudgetChangesSinceSnapshotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetQTYNull()
            Me(Me.tableBudgetChangesSinceSnapshot.TargetQTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetFACNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetFACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetFACNull()
            Me(Me.tableBudgetChangesSinceSnapshot.TargetFACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetFACQTYNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetFACQTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetFACQTYNull()
            Me(Me.tableBudgetChangesSinceSnapshot.TargetFACQTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetActualNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetActualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetActualNull()
            Me(Me.tableBudgetChangesSinceSnapshot.TargetActualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetActQtyNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetActQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetActQtyNull()
            Me(Me.tableBudgetChangesSinceSnapshot.TargetActQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetOpenCMTNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetOpenCMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetOpenCMTNull()
            Me(Me.tableBudgetChangesSinceSnapshot.TargetOpenCMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetCMTQtyNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetCMTQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetCMTQtyNull()
            Me(Me.tableBudgetChangesSinceSnapshot.TargetCMTQtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FileAccessInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFileAccessInfo As FileAccessInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFileAccessInfo = CType(Me.Table,FileAccessInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tableFileAccessInfo.UserNameColumn),String)
            End Get
            Set
                Me(Me.tableFileAccessInfo.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileAccessInfo.FileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName' in table 'FileAccessInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileAccessInfo.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevID() As Short
            Get
                Return CType(Me(Me.tableFileAccessInfo.RevIDColumn),Short)
            End Get
            Set
                Me(Me.tableFileAccessInfo.RevIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Accessed() As Date
            Get
                Return CType(Me(Me.tableFileAccessInfo.AccessedColumn),Date)
            End Get
            Set
                Me(Me.tableFileAccessInfo.AccessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileAccessInfo.AccessTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessType' in table 'FileAccessInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileAccessInfo.AccessTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WithDocument() As String
            Get
                Try 
                    Return CType(Me(Me.tableFileAccessInfo.WithDocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WithDocument' in table 'FileAccessInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileAccessInfo.WithDocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccessInfo() As String
            Get
                Return CType(Me(Me.tableFileAccessInfo.AccessInfoColumn),String)
            End Get
            Set
                Me(Me.tableFileAccessInfo.AccessInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsedCache() As Boolean
            Get
                Return CType(Me(Me.tableFileAccessInfo.UsedCacheColumn),Boolean)
            End Get
            Set
                Me(Me.tableFileAccessInfo.UsedCacheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableFileAccessInfo.UserKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableFileAccessInfo.UserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableFileAccessInfo.DocKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableFileAccessInfo.DocKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableFileAccessInfo.DocMasterKeyColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocMasterKey' in table 'FileAccessInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileAccessInfo.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFileNameNull() As Boolean
            Return Me.IsNull(Me.tableFileAccessInfo.FileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFileNameNull()
            Me(Me.tableFileAccessInfo.FileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccessTypeNull() As Boolean
            Return Me.IsNull(Me.tableFileAccessInfo.AccessTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccessTypeNull()
            Me(Me.tableFileAccessInfo.AccessTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWithDocumentNull() As Boolean
            Return Me.IsNull(Me.tableFileAccessInfo.WithDocumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWithDocumentNull()
            Me(Me.tableFileAccessInfo.WithDocumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDocMasterKeyNull() As Boolean
            Return Me.IsNull(Me.tableFileAccessInfo.DocMasterKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDocMasterKeyNull()
            Me(Me.tableFileAccessInfo.DocMasterKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjectTranDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectTranDetail As ProjectTranDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectTranDetail = CType(Me.Table,ProjectTranDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowKey() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableProjectTranDetail.RowKeyColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableProjectTranDetail.RowKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.acctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acct' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.acctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alloc_flag() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.alloc_flagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alloc_flag' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.alloc_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property amount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.amountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseCuryId() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.BaseCuryIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCuryId' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.BaseCuryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property batch_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.batch_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'batch_id' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.batch_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property batch_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.batch_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'batch_type' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.batch_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bill_batch_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.bill_batch_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bill_batch_id' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.bill_batch_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CpnyId() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.CpnyIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpnyId' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.CpnyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property crtd_datetime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.crtd_datetimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crtd_datetime' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.crtd_datetimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property crtd_prog() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.crtd_progColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crtd_prog' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.crtd_progColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property crtd_user() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.crtd_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crtd_user' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.crtd_userColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property data1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.data1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data1' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.data1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detail_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.detail_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detail_num' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.detail_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property employee() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.employeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'employee' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.employeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fiscalno() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.fiscalnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fiscalno' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.fiscalnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gl_acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.gl_acctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gl_acct' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.gl_acctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gl_subacct() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.gl_subacctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gl_subacct' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.gl_subacctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lupd_datetime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.lupd_datetimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lupd_datetime' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.lupd_datetimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
