Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet

    Partial Public Class CurrentUserPermDetailRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table that owns this row. Every accessor below takes its column objects
        ''' (ReadOKColumn, ProjectColumn and so on) from this field, so it must refer to the row's
        ''' CurrentUserPermDetailDataTable before any property or Is/Set-Null member runs; otherwise
        ''' the member dereferences Nothing.
        ''' </summary>
        Private tableCurrentUserPermDetail As CurrentUserPermDetailDataTable

        ''' <summary>
        ''' Boolean view of the ReadOK cell. The getter unboxes the stored object, and a DBNull cell
        ''' cannot become a Boolean, so a caller that may meet an empty cell should call
        ''' IsReadOKNull first. Example: for a row loaded with ReadOK = DBNull, IsReadOKNull()
        ''' returns True and reading ReadOK throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ReadOK() As Boolean
            Get
                Try
                    ' With Option Strict Off, CType on an Object uses the Visual Basic runtime
                    ' conversion, which throws InvalidCastException for DBNull. That is the only
                    ' exception this Try catches; any other error passes through unchanged.
                    Return CType(Me(Me.tableCurrentUserPermDetail.ReadOKColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException becomes the inner exception, so the
                    ' conversion detail is kept while callers see a StrongTypingException that
                    ' names the column and table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReadOK' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The write goes through the DataRow indexer, so the column's type check,
                ' constraints and ColumnChanging/ColumnChanged events all run, and an Unchanged
                ' row becomes Modified. A Boolean cannot carry DBNull, so clearing the cell needs
                ' SetReadOKNull instead.
                Me(Me.tableCurrentUserPermDetail.ReadOKColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' InsOk follows the same read rule as ReadOK: a DBNull cell makes the getter throw. Test
        ''' IsInsOkNull before reading whenever the column can be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property InsOk() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.InsOkColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsOk' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Storing False is a real value, not a null. After this set, IsInsOkNull reports
                ' False even when the value written was False.
                Me(Me.tableCurrentUserPermDetail.InsOkColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UPDOK is read and written exactly like the other permission flags. The getter succeeds
        ''' only when the cell holds a value that converts to Boolean; DBNull ends in
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UPDOK() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.UPDOKColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDOK' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableCurrentUserPermDetail.UPDOKColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DELOK shares the guarded Boolean pattern. Pair every read with IsDELOKNull when the
        ''' source data may leave the flag unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DELOK() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.DELOKColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELOK' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableCurrentUserPermDetail.DELOKColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' BlanketOK is guarded the same way. No default of False is substituted for an empty cell:
        ''' the getter throws, so "unset" and "False" stay distinguishable only through
        ''' IsBlanketOKNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BlanketOK() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.BlanketOKColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlanketOK' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableCurrentUserPermDetail.BlanketOKColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guid view of DocMasterKey. An empty cell is not reported as some Guid value; the
        ''' unboxing cast fails and the getter throws, so IsDocMasterKeyNull is the only
        ''' non-throwing way to detect a missing key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.DocMasterKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocMasterKey' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Global.System.Guid)
                ' The Guid is boxed and stored through the indexer, so any constraint on the
                ' column is checked at this point.
                Me(Me.tableCurrentUserPermDetail.DocMasterKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DocReference uses the same guarded Guid read; DBNull raises StrongTypingException with
        ''' the cast failure inside.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocReference() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.DocReferenceColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocReference' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableCurrentUserPermDetail.DocReferenceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DocType is another guarded Guid cell, with IsDocTypeNull and SetDocTypeNull as its null
        ''' helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocType() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.DocTypeColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocType' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableCurrentUserPermDetail.DocTypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Project is a String, yet a DBNull cell still throws here rather than returning Nothing,
        ''' because the Visual Basic conversion from DBNull to String raises InvalidCastException.
        ''' Use IsProjectNull to tell an empty cell from a stored string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Project() As String
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserPermDetail.ProjectColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'CurrentUserPermDetail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCurrentUserPermDetail.ProjectColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Navigates to the parent row through the relation named "CurrentUserPermDetail" in this
        ''' table's ParentRelations, looked up by name on every call. GetParentRow matches this
        ''' row's child key columns against the parent table and returns the matching
        ''' CurrentUserPermsRow, or Nothing when no parent row has those key values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CurrentUserPermsRow() As CurrentUserPermsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CurrentUserPermDetail")), CurrentUserPermsRow)
            End Get
            Set(ByVal value As CurrentUserPermsRow)
                ' SetParentRow copies the parent's key values into this row's child columns.
                ' Assigning a parent therefore rewrites this row's foreign-key cells, with the
                ' same change events and state change as a direct column write.
                Me.SetParentRow(value, Me.Table.ParentRelations("CurrentUserPermDetail"))
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull checks the current version of the UserKey cell for DBNull. It never
        ''' throws for an empty cell, which makes it the safe test before a typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUserKeyNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.UserKeyColumn)
        End Function

        ''' <summary>
        ''' Writes Convert.DBNull, which is DBNull.Value, through the indexer. If the column has
        ''' AllowDBNull set to False, the write raises NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUserKeyNull()
            Me(Me.tableCurrentUserPermDetail.UserKeyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True exactly when reading ReadOK would throw StrongTypingException, because the
        ''' getter fails only on a DBNull cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsReadOKNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.ReadOKColumn)
        End Function

        ''' <summary>
        ''' The only way to make ReadOK empty again, since the Boolean setter always stores a real
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetReadOKNull()
            Me(Me.tableCurrentUserPermDetail.ReadOKColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the InsOk cell for DBNull so the InsOk getter can be skipped or defaulted by the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInsOkNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.InsOkColumn)
        End Function

        ''' <summary>
        ''' Clears InsOk to DBNull. Afterwards IsInsOkNull returns True and the InsOk getter throws
        ''' until a value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInsOkNull()
            Me(Me.tableCurrentUserPermDetail.InsOkColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for UPDOK. It reads the current row version, so on a Deleted row it throws
        ''' DeletedRowInaccessibleException like any other current-version access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUPDOKNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.UPDOKColumn)
        End Function

        ''' <summary>
        ''' Resets UPDOK to DBNull through the indexer, raising the usual column change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUPDOKNull()
            Me(Me.tableCurrentUserPermDetail.UPDOKColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DELOK; pair it with the DELOK getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDELOKNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.DELOKColumn)
        End Function

        ''' <summary>
        ''' Clears DELOK. A later DELOK read throws until the flag is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDELOKNull()
            Me(Me.tableCurrentUserPermDetail.DELOKColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for BlanketOK. For example, a freshly added row whose BlanketOK column has no
        ''' default and was never assigned reports True here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsBlanketOKNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.BlanketOKColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in BlanketOK, subject to the column's AllowDBNull setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetBlanketOKNull()
            Me(Me.tableCurrentUserPermDetail.BlanketOKColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the DocMasterKey Guid. This is the guard to use before reading
        ''' DocMasterKey, because the getter never returns a placeholder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDocMasterKeyNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.DocMasterKeyColumn)
        End Function

        ''' <summary>
        ''' Empties DocMasterKey. The Guid setter cannot do this, since a Guid value is never
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDocMasterKeyNull()
            Me(Me.tableCurrentUserPermDetail.DocMasterKeyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DocReference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDocReferenceNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.DocReferenceColumn)
        End Function

        ''' <summary>
        ''' Clears DocReference to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDocReferenceNull()
            Me(Me.tableCurrentUserPermDetail.DocReferenceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DocType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDocTypeNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.DocTypeColumn)
        End Function

        ''' <summary>
        ''' Clears DocType to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDocTypeNull()
            Me(Me.tableCurrentUserPermDetail.DocTypeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Project. A cell holding an empty string is not DBNull, so it returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserPermDetail.ProjectColumn)
        End Function

        ''' <summary>
        ''' Sets Project to DBNull. This differs from assigning an empty string, which is stored as
        ''' a real value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetProjectNull()
            Me(Me.tableCurrentUserPermDetail.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for CurrentUserRoles. Only some columns are guarded: RowKey and UCRoleKey are read
    ''' with a bare cast and have no Is/Set-Null helpers in this class, while UserKey, DocMasterKey,
    ''' DocReference, DocType and Project throw StrongTypingException on DBNull and have null
    ''' helpers.
    ''' </summary>
    Public Class CurrentUserRolesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table; the constructor assigns it, and every column reference in this class
        ''' goes through it.
        ''' </summary>
        Private tableCurrentUserRoles As CurrentUserRolesDataTable

        ''' <summary>
        ''' Friend, so only code in this assembly can build rows. The DataRowBuilder comes from the
        ''' owning table when it creates a row, for example via NewRow or while loading data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast caches the owning table as its typed class. If the row's table were not a
            ' CurrentUserRolesDataTable, this CType would throw InvalidCastException, so a row of
            ' this type only exists inside that table.
            Me.tableCurrentUserRoles = CType(Me.Table, CurrentUserRolesDataTable)
        End Sub

        ''' <summary>
        ''' Integer view of RowKey with no Try block. A DBNull cell surfaces as a plain
        ''' InvalidCastException rather than a StrongTypingException, so a catch written for
        ''' StrongTypingException will not catch it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RowKey() As Integer
            Get
                Return CType(Me(Me.tableCurrentUserRoles.RowKeyColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' The Integer is stored through the indexer, so the column's uniqueness and other
                ' constraints are checked on this assignment.
                Me(Me.tableCurrentUserRoles.RowKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Guid read of UserKey; DBNull becomes StrongTypingException, and IsUserKeyNull
        ''' provides the non-throwing check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UserKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserRoles.UserKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserKey' in table 'CurrentUserRoles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableCurrentUserRoles.UserKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UCRoleKey is an unguarded Guid read like RowKey. There is no IsUCRoleKeyNull, so a
        ''' DBNull cell throws a raw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UCRoleKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCurrentUserRoles.UCRoleKeyColumn), Global.System.Guid)
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableCurrentUserRoles.UCRoleKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DocMasterKey on a role row uses the same guarded Guid pattern as on
        ''' CurrentUserPermDetailRow, with its own table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserRoles.DocMasterKeyColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocMasterKey' in table 'CurrentUserRoles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableCurrentUserRoles.DocMasterKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Guid read of DocReference for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocReference() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserRoles.DocReferenceColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocReference' in table 'CurrentUserRoles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableCurrentUserRoles.DocReferenceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded Guid read of DocType for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocType() As Global.System.Guid
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserRoles.DocTypeColumn), Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocType' in table 'CurrentUserRoles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableCurrentUserRoles.DocTypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Project throws on DBNull here too, since the String conversion rejects DBNull. Check
        ''' IsProjectNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Project() As String
            Get
                Try
                    Return CType(Me(Me.tableCurrentUserRoles.ProjectColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'CurrentUserRoles' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCurrentUserRoles.ProjectColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Parent navigation through the relation named "CurrentUserRoles". The getter returns the
        ''' CurrentUserRow whose key matches this row's child columns, or Nothing when none matches.
        ''' The setter copies that parent's key values into this row's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CurrentUserRow() As CurrentUserRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CurrentUserRoles")), CurrentUserRow)
            End Get
            Set(ByVal value As CurrentUserRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("CurrentUserRoles"))
            End Set
        End Property

        ''' <summary>
        ''' Null test for UserKey on a role row, using DataRow.IsNull on the current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUserKeyNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserRoles.UserKeyColumn)
        End Function

        ''' <summary>
        ''' Clears UserKey to DBNull. Because UserKey is read through the "CurrentUserRoles"
        ''' relation, an empty child key leaves CurrentUserRow returning Nothing if UserKey is that
        ''' relation's child column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUserKeyNull()
            Me(Me.tableCurrentUserRoles.UserKeyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DocMasterKey on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDocMasterKeyNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserRoles.DocMasterKeyColumn)
        End Function

        ''' <summary>
        ''' Clears DocMasterKey on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDocMasterKeyNull()
            Me(Me.tableCurrentUserRoles.DocMasterKeyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DocReference on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDocReferenceNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserRoles.DocReferenceColumn)
        End Function

        ''' <summary>
        ''' Clears DocReference on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDocReferenceNull()
            Me(Me.tableCurrentUserRoles.DocReferenceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for DocType on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDocTypeNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserRoles.DocTypeColumn)
        End Function

        ''' <summary>
        ''' Clears DocType on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDocTypeNull()
            Me(Me.tableCurrentUserRoles.DocTypeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Project. An empty string counts as a value, so only DBNull gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableCurrentUserRoles.ProjectColumn)
        End Function

        ''' <summary>
        ''' Clears Project to DBNull, which is distinct from an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetProjectNull()
            Me(Me.tableCurrentUserRoles.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class DocRevisionRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Rows of this type are created by their DataTable with a DataRowBuilder. Callers in this
        ''' assembly use the table's row factory rather than this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casting the owning table to DocRevisionDataTable ties the row to that table type;
            ' any other table makes this line throw InvalidCastException.
            Me.tableDocRevision = CType(Me.Table, DocRevisionDataTable)
        End Sub

        ''' <summary>
        ''' DocRevKey is read with a bare Guid cast and no Try block, so an empty cell gives
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocRevKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDocRevision.DocRevKeyColumn), Global.System.Guid)
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableDocRevision.DocRevKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DocMasterKey on a revision row is also unguarded: a DBNull cell gives
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DocMasterKey() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDocRevision.DocMasterKeyColumn), Global.System.Guid)
            End Get
            Set(ByVal value As Global.System.Guid)
                Me(Me.tableDocRevision.DocMasterKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RevNo is a Short. The unguarded cast fails on DBNull, and the setter stores the boxed
        ''' Short for the column's type check to accept or reject.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RevNo() As Short
            Get
                Return CType(Me(Me.tableDocRevision.RevNoColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDocRevision.RevNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Description is read without a guard. The String conversion rejects DBNull, so an empty
        ''' cell throws InvalidCastException here instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableDocRevision.DescriptionColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableDocRevision.DescriptionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DaysRequested is guarded: on DBNull the getter throws StrongTypingException with the
        ''' cast failure as the inner exception. Example: a revision with no requested days recorded
        ''' cannot be read as zero through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DaysRequested() As Short
            Get
                Try
                    Return CType(Me(Me.tableDocRevision.DaysRequestedColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DaysRequested' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' Writes a Short value. A request count of zero is stored as 0, which is different
                ' from an empty cell.
                Me(Me.tableDocRevision.DaysRequestedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DaysApproved uses the same guarded Short read. An unapproved revision whose cell holds
        ''' DBNull makes this getter throw rather than return 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DaysApproved() As Short
            Get
                Try
                    Return CType(Me(Me.tableDocRevision.DaysApprovedColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DaysApproved' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDocRevision.DaysApprovedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CWRetention is a guarded Decimal read. DBNull raises StrongTypingException; any stored
        ''' number converts to Decimal without rounding to a binary fraction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CWRetention() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableDocRevision.CWRetentionColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CWRetention' in table 'DocRevision' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is boxed and stored through the indexer, with the column's type
                ' conversion and constraints applied at assignment.
                Me(Me.tableDocRevision.CWRetentionColumn) = value
            End Set
        End Property

    End Class

End Class
