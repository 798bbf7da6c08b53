Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Public Class CurrentUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurrentUser As CurrentUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCurrentUser = CType(Me.Table,CurrentUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCurrentUser.UserKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCurrentUser.UserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserLoginName() As String
            Get
                Return CType(Me(Me.tableCurrentUser.UserLoginNameColumn),String)
            End Get
            Set
                Me(Me.tableCurrentUser.UserLoginNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FullName() As String
            Get
                Return CType(Me(Me.tableCurrentUser.FullNameColumn),String)
            End Get
            Set
                Me(Me.tableCurrentUser.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PWMustChange() As Boolean
            Get
                Return CType(Me(Me.tableCurrentUser.PWMustChangeColumn),Boolean)
            End Get
            Set
                Me(Me.tableCurrentUser.PWMustChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserTimeZone() As String
            Get
                Return CType(Me(Me.tableCurrentUser.UserTimeZoneColumn),String)
            End Get
            Set
                Me(Me.tableCurrentUser.UserTimeZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TZOffset() As Decimal
            Get
                Return CType(Me(Me.tableCurrentUser.TZOffsetColumn),Decimal)
            End Get
            Set
                Me(Me.tableCurrentUser.TZOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PWAging() As Boolean
            Get
                Return CType(Me(Me.tableCurrentUser.PWAgingColumn),Boolean)
            End Get
            Set
                Me(Me.tableCurrentUser.PWAgingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SlidingExpiration() As Boolean
            Get
                Return CType(Me(Me.tableCurrentUser.SlidingExpirationColumn),Boolean)
            End Get
            Set
                Me(Me.tableCurrentUser.SlidingExpirationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsLockedOut() As Boolean
            Get
                Return CType(Me(Me.tableCurrentUser.IsLockedOutColumn),Boolean)
            End Get
            Set
                Me(Me.tableCurrentUser.IsLockedOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PWExpires() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.PWExpiresColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PWExpires' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.PWExpiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expiration() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.ExpirationColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expiration' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.ExpirationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockedOutUntil() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.LockedOutUntilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockedOutUntil' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.LockedOutUntilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LockoutReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.LockoutReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LockoutReason' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.LockoutReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FailedLoginRun() As Integer
            Get
                Return CType(Me(Me.tableCurrentUser.FailedLoginRunColumn),Integer)
            End Get
            Set
                Me(Me.tableCurrentUser.FailedLoginRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolomonUser() As Boolean
            Get
                Return CType(Me(Me.tableCurrentUser.SolomonUserColumn),Boolean)
            End Get
            Set
                Me(Me.tableCurrentUser.SolomonUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsFirstLogin() As Boolean
            Get
                Return CType(Me(Me.tableCurrentUser.IsFirstLoginColumn),Boolean)
            End Get
            Set
                Me(Me.tableCurrentUser.IsFirstLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MasterSession() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.MasterSessionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSession' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.MasterSessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserSessionKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCurrentUser.UserSessionKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCurrentUser.UserSessionKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PictureURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.PictureURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PictureURL' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.PictureURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDSKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.PDSKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDSKey' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.PDSKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsDSProtected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUser.IsDSProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDSProtected' in table 'CurrentUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUser.IsDSProtectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetemailNull()
            Me(Me.tableCurrentUser.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPWExpiresNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.PWExpiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPWExpiresNull()
            Me(Me.tableCurrentUser.PWExpiresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExpirationNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.ExpirationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExpirationNull()
            Me(Me.tableCurrentUser.ExpirationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLockedOutUntilNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.LockedOutUntilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLockedOutUntilNull()
            Me(Me.tableCurrentUser.LockedOutUntilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLockoutReasonNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.LockoutReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLockoutReasonNull()
            Me(Me.tableCurrentUser.LockoutReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterSessionNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.MasterSessionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterSessionNull()
            Me(Me.tableCurrentUser.MasterSessionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPictureURLNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.PictureURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPictureURLNull()
            Me(Me.tableCurrentUser.PictureURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPDSKeyNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.PDSKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPDSKeyNull()
            Me(Me.tableCurrentUser.PDSKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsDSProtectedNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUser.IsDSProtectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsDSProtectedNull()
            Me(Me.tableCurrentUser.IsDSProtectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCurrentUserRolesRows() As CurrentUserRolesRow()
            If (Me.Table.ChildRelations("CurrentUserRoles") Is Nothing) Then
                Return New CurrentUserRolesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CurrentUserRoles")),CurrentUserRolesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCurrentUserNotifyRows() As CurrentUserNotifyRow()
            If (Me.Table.ChildRelations("CurrentUserNotificationLevels") Is Nothing) Then
                Return New CurrentUserNotifyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CurrentUserNotificationLevels")),CurrentUserNotifyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCurrentUserPermsRows() As CurrentUserPermsRow()
            If (Me.Table.ChildRelations("CurrentUserPermissions") Is Nothing) Then
                Return New CurrentUserPermsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CurrentUserPermissions")),CurrentUserPermsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCurrentUserPermProjectListRows() As CurrentUserPermProjectListRow()
            If (Me.Table.ChildRelations("CurrentUserProjectPermList") Is Nothing) Then
                Return New CurrentUserPermProjectListRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CurrentUserProjectPermList")),CurrentUserPermProjectListRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CurrentUserPermsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurrentUserPerms As CurrentUserPermsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCurrentUserPerms = CType(Me.Table,CurrentUserPermsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserKey() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUserPerms.UserKeyColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserKey' in table 'CurrentUserPerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUserPerms.UserKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UCFunctionKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCurrentUserPerms.UCFunctionKeyColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCurrentUserPerms.UCFunctionKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReadOK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUserPerms.ReadOKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReadOK' in table 'CurrentUserPerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUserPerms.ReadOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsOk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUserPerms.InsOkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsOk' in table 'CurrentUserPerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUserPerms.InsOkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPDOK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUserPerms.UPDOKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDOK' in table 'CurrentUserPerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUserPerms.UPDOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELOK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUserPerms.DELOKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELOK' in table 'CurrentUserPerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUserPerms.DELOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BlanketOK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCurrentUserPerms.BlanketOKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlanketOK' in table 'CurrentUserPerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentUserPerms.BlanketOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentUserRow() As CurrentUserRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CurrentUserPermissions")),CurrentUserRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CurrentUserPermissions"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserKeyNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPerms.UserKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserKeyNull()
            Me(Me.tableCurrentUserPerms.UserKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReadOKNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPerms.ReadOKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReadOKNull()
            Me(Me.tableCurrentUserPerms.ReadOKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInsOkNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPerms.InsOkColumn)
        End Function
        
    End Class
    
End Class
